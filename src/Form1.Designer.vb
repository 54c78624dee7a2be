Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TrackBar15.Size = New System.Drawing.Size(105, 30)
        Me.TrackBar15.TabIndex = 429
        Me.TrackBar15.TickFrequency = 10
        Me.TrackBar15.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'TrackBar16
        '
        Me.TrackBar16.AccessibleName = "Chorus Feedback Track Bar"
        Me.TrackBar16.AutoSize = False
        Me.TrackBar16.Location = New System.Drawing.Point(39, 108)
        Me.TrackBar16.Maximum = 100
        Me.TrackBar16.Name = "TrackBar16"
        Me.TrackBar16.Size = New System.Drawing.Size(105, 30)
        Me.TrackBar16.TabIndex = 430
        Me.TrackBar16.TickFrequency = 10
        Me.TrackBar16.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'ComboBox6
        '
        Me.ComboBox6.AccessibleName = "Chorus Phase"
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"-180", "-90", "0", "90", "180"})
        Me.ComboBox6.Location = New System.Drawing.Point(94, 20)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(51, 21)
        Me.ComboBox6.TabIndex = 426
        '
        'ComboBox7
        '
        Me.ComboBox7.AccessibleName = "Chorus Waveform"
        Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.ItemHeight = 13
        Me.ComboBox7.Items.AddRange(New Object() {"Sine", "Triangle"})
        Me.ComboBox7.Location = New System.Drawing.Point(40, 20)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(51, 21)
        Me.ComboBox7.TabIndex = 425
        '
        'TrackBar17
        '
        Me.TrackBar17.AccessibleName = "Chorus Frequency Track Bar"
        Me.TrackBar17.AutoSize = False
        Me.TrackBar17.Location = New System.Drawing.Point(39, 130)
        Me.TrackBar17.Maximum = 100
        Me.TrackBar17.Name = "TrackBar17"
        Me.TrackBar17.Size = New System.Drawing.Size(105, 30)
        Me.TrackBar17.TabIndex = 431
        Me.TrackBar17.TickFrequency = 10
        Me.TrackBar17.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(55, 3)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(36, 13)
        Me.Label76.TabIndex = 2
        Me.Label76.Text = "Wave"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(104, 3)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(37, 13)
        Me.Label77.TabIndex = 2
        Me.Label77.Text = "Phase"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(4, 145)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(28, 13)
        Me.Label78.TabIndex = 2
        Me.Label78.Text = "Freq"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(4, 57)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(23, 13)
        Me.Label79.TabIndex = 2
        Me.Label79.Text = "Mix"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(4, 101)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(36, 13)
        Me.Label80.TabIndex = 2
        Me.Label80.Text = "Depth"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(4, 79)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(34, 13)
        Me.Label81.TabIndex = 2
        Me.Label81.Text = "Delay"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(5, 124)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(25, 13)
        Me.Label82.TabIndex = 2
        Me.Label82.Text = "Fbk"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox30
        '
        Me.GroupBox30.AccessibleName = "Oscillator 1 Group Box"
        Me.GroupBox30.Controls.Add(Me.Label83)
        Me.GroupBox30.Controls.Add(Me.Label84)
        Me.GroupBox30.Controls.Add(Me.ComboBox8)
        Me.GroupBox30.Controls.Add(Me.TrackBar18)
        Me.GroupBox30.Controls.Add(Me.TrackBar19)
        Me.GroupBox30.Controls.Add(Me.Label85)
        Me.GroupBox30.Controls.Add(Me.CheckBox10)
        Me.GroupBox30.Location = New System.Drawing.Point(166, 181)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(150, 113)
        Me.GroupBox30.TabIndex = 2
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "LFO 2"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(7, 91)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(34, 13)
        Me.Label83.TabIndex = 2
        Me.Label83.Text = "Delay"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(6, 63)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(38, 13)
        Me.Label84.TabIndex = 2
        Me.Label84.Text = "Speed"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox8
        '
        Me.ComboBox8.AccessibleName = "LFO 2 Shape"
        Me.ComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"Sine", "Triangle", "Square", "Down Ramp", "Up Ramp", "Sample and Hold"})
        Me.ComboBox8.Location = New System.Drawing.Point(47, 23)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(94, 21)
        Me.ComboBox8.TabIndex = 417
        '
        'TrackBar18
        '
        Me.TrackBar18.AccessibleName = "LFO 2 Speed Track Bar"
        Me.TrackBar18.AutoSize = False
        Me.TrackBar18.Location = New System.Drawing.Point(42, 48)
        Me.TrackBar18.Maximum = 100
        Me.TrackBar18.Name = "TrackBar18"
        Me.TrackBar18.Size = New System.Drawing.Size(105, 30)
        Me.TrackBar18.TabIndex = 418
        Me.TrackBar18.TickFrequency = 10
        Me.TrackBar18.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'TrackBar19
        '
        Me.TrackBar19.AccessibleName = "LFO 2 Delay Track Bar"
        Me.TrackBar19.AutoSize = False
        Me.TrackBar19.Location = New System.Drawing.Point(42, 77)
        Me.TrackBar19.Maximum = 100
        Me.TrackBar19.Name = "TrackBar19"
        Me.TrackBar19.Size = New System.Drawing.Size(105, 30)
        Me.TrackBar19.TabIndex = 419
        Me.TrackBar19.TickFrequency = 10
        Me.TrackBar19.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(6, 26)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(38, 13)
        Me.Label85.TabIndex = 2
        Me.Label85.Text = "Shape"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBox10
        '
        Me.CheckBox10.AccessibleName = "LFO 2 Mod Wheel"
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(61, -1)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox10.TabIndex = 416
        Me.CheckBox10.Text = "Mod Wheel"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'GroupBox31
        '
        Me.GroupBox31.AccessibleName = "Oscillator 1 Group Box"
        Me.GroupBox31.Controls.Add(Me.Label86)
        Me.GroupBox31.Controls.Add(Me.Label87)
        Me.GroupBox31.Controls.Add(Me.ComboBox9)
        Me.GroupBox31.Controls.Add(Me.TrackBar20)
        Me.GroupBox31.Controls.Add(Me.TrackBar21)
        Me.GroupBox31.Controls.Add(Me.Label88)
        Me.GroupBox31.Controls.Add(Me.CheckBox11)
        Me.GroupBox31.Location = New System.Drawing.Point(7, 181)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(150, 113)
        Me.GroupBox31.TabIndex = 1
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "LFO 1"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(6, 91)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(34, 13)
        Me.Label86.TabIndex = 2
        Me.Label86.Text = "Delay"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(5, 63)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(38, 13)
        Me.Label87.TabIndex = 2
        Me.Label87.Text = "Speed"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox9
        '
        Me.ComboBox9.AccessibleName = "LFO 1 Shape"
        Me.ComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"Sine", "Triangle", "Square", "Down Ramp", "Up Ramp", "Sample and Hold"})
        Me.ComboBox9.Location = New System.Drawing.Point(47, 24)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(94, 21)
        Me.ComboBox9.TabIndex = 407
        '
        'TrackBar20
        '
        Me.TrackBar20.AccessibleName = "LFO 1 Speed Track Bar"
        Me.TrackBar20.AutoSize = False
        Me.TrackBar20.Location = New System.Drawing.Point(42, 48)
        Me.TrackBar20.Maximum = 100
        Me.TrackBar20.Name = "TrackBar20"
        Me.TrackBar20.Size = New System.Drawing.Size(105, 30)
        Me.TrackBar20.TabIndex = 408
        Me.TrackBar20.TickFrequency = 10
        Me.TrackBar20.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'TrackBar21
        '
        Me.TrackBar21.AccessibleName = "LFO 1 Delay Track Bar"
        Me.TrackBar21.AutoSize = False
        Me.TrackBar21.Location = New System.Drawing.Point(42, 77)
        Me.TrackBar21.Maximum = 100
        Me.TrackBar21.Name = "TrackBar21"
        Me.TrackBar21.Size = New System.Drawing.Size(105, 30)
        Me.TrackBar21.TabIndex = 409
        Me.TrackBar21.TickFrequency = 10
        Me.TrackBar21.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(5, 28)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(38, 13)
        Me.Label88.TabIndex = 2
        Me.Label88.Text = "Shape"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBox11
        '
        Me.CheckBox11.AccessibleName = "LFO 1 Mod Wheel"
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Location = New System.Drawing.Point(61, -1)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox11.TabIndex = 406
        Me.CheckBox11.Text = "Mod Wheel"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.Label89)
        Me.GroupBox32.Controls.Add(Me.TrackBar22)
        Me.GroupBox32.Controls.Add(Me.Label90)
        Me.GroupBox32.Controls.Add(Me.TrackBar23)
        Me.GroupBox32.Controls.Add(Me.Label91)
        Me.GroupBox32.Controls.Add(Me.TrackBar24)
        Me.GroupBox32.Controls.Add(Me.Label92)
        Me.GroupBox32.Controls.Add(Me.TrackBar25)
        Me.GroupBox32.Controls.Add(Me.Label93)
        Me.GroupBox32.Controls.Add(Me.TrackBar26)
        Me.GroupBox32.Controls.Add(Me.CheckBox12)
        Me.GroupBox32.Location = New System.Drawing.Point(7, 7)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(150, 166)
        Me.GroupBox32.TabIndex = 2
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "Envelope 1"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(7, 34)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(38, 13)
        Me.Label89.TabIndex = 2
        Me.Label89.Text = "Attack"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar22
        '
        Me.TrackBar22.AccessibleName = "Envelope 1 Attack Time Track Bar"
        Me.TrackBar22.AutoSize = False
        Me.TrackBar22.Location = New System.Drawing.Point(44, 19)
        Me.TrackBar22.Maximum = 100
        Me.TrackBar22.Name = "TrackBar22"
        Me.TrackBar22.Size = New System.Drawing.Size(105, 30)
        Me.TrackBar22.TabIndex = 401
        Me.TrackBar22.TickFrequency = 10
        Me.TrackBar22.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(7, 61)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(38, 13)
        Me.Label90.TabIndex = 2
        Me.Label90.Text = "Decay"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar23
        '
        Me.TrackBar23.AccessibleName = "Envelope 1 Decay Time Track Bar"
        Me.TrackBar23.AutoSize = False
        Me.TrackBar23.Location = New System.Drawing.Point(44, 46)
        Me.TrackBar23.Maximum = 100
        Me.TrackBar23.Name = "TrackBar23"
        Me.TrackBar23.Size = New System.Drawing.Size(105, 30)
        Me.TrackBar23.TabIndex = 402
        Me.TrackBar23.TickFrequency = 10
        Me.TrackBar23.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(6, 88)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(42, 13)
        Me.Label91.TabIndex = 2
        Me.Label91.Text = "Sustain"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar24
        '
        Me.TrackBar24.AccessibleName = "Envelope 1 Sustain Level Track Bar"
        Me.TrackBar24.AutoSize = False
        Me.TrackBar24.Location = New System.Drawing.Point(44, 74)
        Me.TrackBar24.Maximum = 100
        Me.TrackBar24.Name = "TrackBar24"
        Me.TrackBar24.Size = New System.Drawing.Size(105, 30)
        Me.TrackBar24.TabIndex = 403
        Me.TrackBar24.TickFrequency = 10
        Me.TrackBar24.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(6, 115)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(46, 13)
        Me.Label92.TabIndex = 2
        Me.Label92.Text = "Release"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar25
        '
        Me.TrackBar25.AccessibleName = "Envelope 1 Release Time Track Bar"
        Me.TrackBar25.AutoSize = False
        Me.TrackBar25.Location = New System.Drawing.Point(44, 101)
        Me.TrackBar25.Maximum = 100
        Me.TrackBar25.Name = "TrackBar25"
        Me.TrackBar25.Size = New System.Drawing.Size(105, 30)
        Me.TrackBar25.TabIndex = 404
        Me.TrackBar25.TickFrequency = 10
        Me.TrackBar25.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(6, 143)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(44, 13)
        Me.Label93.TabIndex = 2
        Me.Label93.Text = "Velocity"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar26
        '
        Me.TrackBar26.AccessibleName = "Envelope 1 Velocity Depth Track Bar"
        Me.TrackBar26.AutoSize = False
        Me.TrackBar26.Location = New System.Drawing.Point(44, 129)
        Me.TrackBar26.Maximum = 100
        Me.TrackBar26.Name = "TrackBar26"
        Me.TrackBar26.Size = New System.Drawing.Size(105, 30)
        Me.TrackBar26.TabIndex = 405
        Me.TrackBar26.TickFrequency = 10
        Me.TrackBar26.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(84, -1)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox12.TabIndex = 400
        Me.CheckBox12.Text = "Legato"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.Label94)
        Me.GroupBox33.Controls.Add(Me.Label95)
        Me.GroupBox33.Controls.Add(Me.TrackBar27)
        Me.GroupBox33.Controls.Add(Me.TrackBar28)
        Me.GroupBox33.Controls.Add(Me.TrackBar29)
        Me.GroupBox33.Controls.Add(Me.CheckBox13)
        Me.GroupBox33.Controls.Add(Me.Label96)
        Me.GroupBox33.Controls.Add(Me.Label97)
        Me.GroupBox33.Controls.Add(Me.TrackBar30)
        Me.GroupBox33.Location = New System.Drawing.Point(324, 7)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(150, 119)
        Me.GroupBox33.TabIndex = 22
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "Echo"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(4, 99)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(45, 13)
        Me.Label94.TabIndex = 2
        Me.Label94.Text = "R Delay"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(5, 77)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(43, 13)
        Me.Label95.TabIndex = 2
        Me.Label95.Text = "L Delay"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar27
        '
        Me.TrackBar27.AccessibleName = "Echo Mix Track Bar"
        Me.TrackBar27.AutoSize = False
        Me.TrackBar27.Location = New System.Drawing.Point(41, 15)
        Me.TrackBar27.Maximum = 100
        Me.TrackBar27.Name = "TrackBar27"
        Me.TrackBar27.Size = New System.Drawing.Size(105, 30)
        Me.TrackBar27.TabIndex = 421
        Me.TrackBar27.TickFrequency = 10
        Me.TrackBar27.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'TrackBar28
        '
        Me.TrackBar28.AccessibleName = "Echo Feedback Track Bar"
        Me.TrackBar28.AutoSize = False
        Me.TrackBar28.Location = New System.Drawing.Point(41, 37)
        Me.TrackBar28.Maximum = 100
        Me.TrackBar28.Name = "TrackBar28"
        Me.TrackBar28.Size = New System.Drawing.Size(105, 30)
        Me.TrackBar28.TabIndex = 422
        Me.TrackBar28.TickFrequency = 10
        Me.TrackBar28.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'TrackBar29
        '
        Me.TrackBar29.AccessibleName = "Echo Left Delay Track Bar"
        Me.TrackBar29.AutoSize = False
        Me.TrackBar29.Location = New System.Drawing.Point(41, 59)
        Me.TrackBar29.Maximum = 100
        Me.TrackBar29.Name = "TrackBar29"
        Me.TrackBar29.Size = New System.Drawing.Size(105, 30)
        Me.TrackBar29.TabIndex = 423
        Me.TrackBar29.TickFrequency = 10
        Me.TrackBar29.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Location = New System.Drawing.Point(66, -1)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(75, 17)
        Me.CheckBox13.TabIndex = 420
        Me.CheckBox13.Text = "Pan Delay"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(6, 30)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(23, 13)
        Me.Label96.TabIndex = 2
        Me.Label96.Text = "Mix"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(6, 53)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(25, 13)
        Me.Label97.TabIndex = 2
        Me.Label97.Text = "Fbk"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar30
        '
        Me.TrackBar30.AccessibleName = "Echo Right Delay Track Bar"
        Me.TrackBar30.AutoSize = False
        Me.TrackBar30.Location = New System.Drawing.Point(41, 81)
        Me.TrackBar30.Maximum = 100
        Me.TrackBar30.Name = "TrackBar30"
        Me.TrackBar30.Size = New System.Drawing.Size(105, 30)
        Me.TrackBar30.TabIndex = 424
        Me.TrackBar30.TickFrequency = 10
        Me.TrackBar30.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.Label98)
        Me.GroupBox34.Controls.Add(Me.Label99)
        Me.GroupBox34.Controls.Add(Me.Label100)
        Me.GroupBox34.Controls.Add(Me.Label101)
        Me.GroupBox34.Controls.Add(Me.Label102)
        Me.GroupBox34.Controls.Add(Me.TrackBar31)
        Me.GroupBox34.Controls.Add(Me.TrackBar32)
        Me.GroupBox34.Controls.Add(Me.TrackBar33)
        Me.GroupBox34.Controls.Add(Me.TrackBar34)
        Me.GroupBox34.Controls.Add(Me.TrackBar35)
        Me.GroupBox34.Controls.Add(Me.CheckBox14)
        Me.GroupBox34.Location = New System.Drawing.Point(166, 7)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(150, 166)
        Me.GroupBox34.TabIndex = 3
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "Envelope 2"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(6, 34)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(38, 13)
        Me.Label98.TabIndex = 2
        Me.Label98.Text = "Attack"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(6, 61)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(38, 13)
        Me.Label99.TabIndex = 2
        Me.Label99.Text = "Decay"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(6, 88)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(42, 13)
        Me.Label100.TabIndex = 2
        Me.Label100.Text = "Sustain"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(5, 143)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(44, 13)
        Me.Label101.TabIndex = 2
        Me.Label101.Text = "Velocity"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(6, 115)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(46, 13)
        Me.Label102.TabIndex = 2
        Me.Label102.Text = "Release"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar31
        '
        Me.TrackBar31.AccessibleName = "Envelope 2 Attack Time Track Bar"
        Me.TrackBar31.AutoSize = False
        Me.TrackBar31.Location = New System.Drawing.Point(44, 19)
        Me.TrackBar31.Maximum = 100
        Me.TrackBar31.Name = "TrackBar31"
        Me.TrackBar31.Size = New System.Drawing.Size(105, 30)
        Me.TrackBar31.TabIndex = 411
        Me.TrackBar31.TickFrequency = 10
        Me.TrackBar31.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'TrackBar32
        '
        Me.TrackBar32.AccessibleName = "Envelope 2 Decay Time Track Bar"
        Me.TrackBar32.AutoSize = False
        Me.TrackBar32.Location = New System.Drawing.Point(44, 46)
        Me.TrackBar32.Maximum = 100
        Me.TrackBar32.Name = "TrackBar32"
        Me.TrackBar32.Size = New System.Drawing.Size(105, 30)
        Me.TrackBar32.TabIndex = 412
        Me.TrackBar32.TickFrequency = 10
        Me.TrackBar32.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'TrackBar33
        '
        Me.TrackBar33.AccessibleName = "Envelope 2 Sustain Level Track Bar"
        Me.TrackBar33.AutoSize = False
        Me.TrackBar33.Location = New System.Drawing.Point(44, 74)
        Me.TrackBar33.Maximum = 100
        Me.TrackBar33.Name = "TrackBar33"
        Me.TrackBar33.Size = New System.Drawing.Size(105, 30)
        Me.TrackBar33.TabIndex = 413
        Me.TrackBar33.TickFrequency = 10
        Me.TrackBar33.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'TrackBar34
        '
        Me.TrackBar34.AccessibleName = "Envelope 2 Release Time Track Bar"
        Me.TrackBar34.AutoSize = False
        Me.TrackBar34.Location = New System.Drawing.Point(44, 101)
        Me.TrackBar34.Maximum = 100
        Me.TrackBar34.Name = "TrackBar34"
        Me.TrackBar34.Size = New System.Drawing.Size(105, 30)
        Me.TrackBar34.TabIndex = 414
        Me.TrackBar34.TickFrequency = 10
        Me.TrackBar34.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'TrackBar35
        '
        Me.TrackBar35.AccessibleName = "Envelope 2 Velocity Depth Track Bar"
        Me.TrackBar35.AutoSize = False
        Me.TrackBar35.Location = New System.Drawing.Point(44, 129)
        Me.TrackBar35.Maximum = 100
        Me.TrackBar35.Name = "TrackBar35"
        Me.TrackBar35.Size = New System.Drawing.Size(105, 30)
        Me.TrackBar35.TabIndex = 415
        Me.TrackBar35.TickFrequency = 10
        Me.TrackBar35.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Location = New System.Drawing.Point(84, -1)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox14.TabIndex = 410
        Me.CheckBox14.Text = "Legato"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'pianoControl1
        '
        Me.pianoControl1.HighNoteID = 108
        Me.pianoControl1.Location = New System.Drawing.Point(153, 394)
        Me.pianoControl1.LowNoteID = 21
        Me.pianoControl1.Name = "pianoControl1"
        Me.pianoControl1.NoteBlackOnColor = System.Drawing.Color.DarkRed
        Me.pianoControl1.NoteOnColor = System.Drawing.Color.Salmon
        Me.pianoControl1.Size = New System.Drawing.Size(626, 50)
        Me.pianoControl1.TabIndex = 500
        Me.pianoControl1.Text = "pianoControl1"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(787, 450)
        Me.Controls.Add(Me.SliderVol)
        Me.Controls.Add(Me.SliderPitch)
        Me.Controls.Add(Me.LabelPitch)
        Me.Controls.Add(Me.LabelVol)
        Me.Controls.Add(Me.GroupBox_Midi)
        Me.Controls.Add(Me.ButtonRename)
        Me.Controls.Add(Me.ButtonDw)
        Me.Controls.Add(Me.ButtonUp)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.ListBox_Chords)
        Me.Controls.Add(Me.ListBox_Programs)
        Me.Controls.Add(Me.GroupBox_BanksAndChords)
        Me.Controls.Add(Me.GroupBox_PlaySetup)
        Me.Controls.Add(Me.pianoControl1)
        Me.Controls.Add(Me.tabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Opacity = 0R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Pribevel System - Theremin"
        Me.tabControl1.ResumeLayout(False)
        Me.TabPage_VoiceControls.ResumeLayout(False)
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        CType(Me.amplitudeTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.PBox_VuLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBox_VuRight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupBox15.ResumeLayout(False)
        Me.groupBox15.PerformLayout()
        CType(Me.pitchBendRangeNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupBox13.ResumeLayout(False)
        Me.groupBox13.PerformLayout()
        Me.groupBox10.ResumeLayout(False)
        Me.groupBox10.PerformLayout()
        CType(Me.portamentoTimeTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_Oscillators.ResumeLayout(False)
        Me.groupBox9.ResumeLayout(False)
        Me.groupBox9.PerformLayout()
        CType(Me.filterEnv2FMLevelTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.filterLfo2FMLevelTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        CType(Me.filterFrequencyTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.filterResonanceTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.filterTrackingTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.filterDriveLevelTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        CType(Me.osc1TransposeNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.osc1DetuneNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.osc1LevelTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        CType(Me.osc2TransposeNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.osc2DetuneNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.osc2LevelTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupBox4.ResumeLayout(False)
        Me.groupBox4.PerformLayout()
        CType(Me.osc2FMLevelTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupBox2.ResumeLayout(False)
        Me.groupBox2.PerformLayout()
        CType(Me.osc1FMLevelTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_Envelopes.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        CType(Me.chorusMixTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chorusDelayTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chorusDepthTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chorusFeedbackTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chorusFrequencyTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupBox8.ResumeLayout(False)
        Me.groupBox8.PerformLayout()
        CType(Me.lfo2SpeedTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lfo2DelayTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupBox7.ResumeLayout(False)
        Me.groupBox7.PerformLayout()
        CType(Me.lfo1SpeedTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lfo1DelayTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupBox5.ResumeLayout(False)
        Me.groupBox5.PerformLayout()
        CType(Me.env1AttackTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.env1DecayTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.env1SustainTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.env1ReleaseTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.env1VelocityTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.echoMixTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.echoFeedbackTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.echoLeftDelayTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.echoRightDelayTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupBox6.ResumeLayout(False)
        Me.groupBox6.PerformLayout()
        CType(Me.env2AttackTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.env2DecayTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.env2SustainTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.env2ReleaseTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.env2VelocityTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_VisualTuner.ResumeLayout(False)
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox36.PerformLayout()
        CType(Me.pbox_Tuner1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbox_Tuner2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_PlaySetup.ResumeLayout(False)
        Me.GroupBox_PlaySetup.PerformLayout()
        Me.GroupBox_BanksAndChords.ResumeLayout(False)
        Me.GroupBox_BanksAndChords.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.SliderPitch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_Midi.ResumeLayout(False)
        Me.GroupBox_Midi.PerformLayout()
        CType(Me.SliderVol, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        CType(Me.TrackBar5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        CType(Me.TrackBar11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        CType(Me.TrackBar12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        CType(Me.TrackBar13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        CType(Me.TrackBar18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        CType(Me.TrackBar20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        CType(Me.TrackBar22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        CType(Me.TrackBar27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        CType(Me.TrackBar31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar35, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
