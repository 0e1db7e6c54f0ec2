Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.rbnCloseEntrada8.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseEntrada8.Location = New System.Drawing.Point(136, 114)
        Me.rbnCloseEntrada8.Name = "rbnCloseEntrada8"
        Me.rbnCloseEntrada8.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseEntrada8.TabIndex = 21
        Me.rbnCloseEntrada8.Text = "N.C."
        Me.rbnCloseEntrada8.UseVisualStyleBackColor = True
        '
        'rbnOpenEntrada8
        '
        Me.rbnOpenEntrada8.AutoSize = True
        Me.rbnOpenEntrada8.Checked = True
        Me.rbnOpenEntrada8.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenEntrada8.Location = New System.Drawing.Point(43, 114)
        Me.rbnOpenEntrada8.Name = "rbnOpenEntrada8"
        Me.rbnOpenEntrada8.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenEntrada8.TabIndex = 21
        Me.rbnOpenEntrada8.TabStop = True
        Me.rbnOpenEntrada8.Text = "N.O."
        Me.rbnOpenEntrada8.UseVisualStyleBackColor = True
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(6, 56)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(72, 20)
        Me.Label60.TabIndex = 18
        Me.Label60.Text = "Timing (s)"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(6, 85)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(138, 20)
        Me.Label61.TabIndex = 18
        Me.Label61.Text = "Remanence (min)"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(6, 25)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(42, 20)
        Me.Label62.TabIndex = 18
        Me.Label62.Text = "Type"
        '
        'nudTempoEntrada8
        '
        Me.nudTempoEntrada8.DecimalPlaces = 1
        Me.nudTempoEntrada8.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTempoEntrada8.Location = New System.Drawing.Point(150, 53)
        Me.nudTempoEntrada8.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTempoEntrada8.Name = "nudTempoEntrada8"
        Me.nudTempoEntrada8.Size = New System.Drawing.Size(76, 26)
        Me.nudTempoEntrada8.TabIndex = 20
        '
        'nudRemaEntrada8
        '
        Me.nudRemaEntrada8.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudRemaEntrada8.Location = New System.Drawing.Point(150, 82)
        Me.nudRemaEntrada8.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.nudRemaEntrada8.Name = "nudRemaEntrada8"
        Me.nudRemaEntrada8.Size = New System.Drawing.Size(76, 26)
        Me.nudRemaEntrada8.TabIndex = 20
        '
        'cmbTipoEntrada8
        '
        Me.cmbTipoEntrada8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoEntrada8.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoEntrada8.FormattingEnabled = True
        Me.cmbTipoEntrada8.Items.AddRange(New Object() {"Disabled", "Monostable", "Bistable"})
        Me.cmbTipoEntrada8.Location = New System.Drawing.Point(104, 21)
        Me.cmbTipoEntrada8.Name = "cmbTipoEntrada8"
        Me.cmbTipoEntrada8.Size = New System.Drawing.Size(122, 28)
        Me.cmbTipoEntrada8.TabIndex = 19
        '
        'GroupBox40
        '
        Me.GroupBox40.Controls.Add(Me.rbnCloseEntrada13)
        Me.GroupBox40.Controls.Add(Me.rbnOpenEntrada13)
        Me.GroupBox40.Controls.Add(Me.Label81)
        Me.GroupBox40.Controls.Add(Me.Label82)
        Me.GroupBox40.Controls.Add(Me.Label83)
        Me.GroupBox40.Controls.Add(Me.nudTempoEntrada13)
        Me.GroupBox40.Controls.Add(Me.nudRemaEntrada13)
        Me.GroupBox40.Controls.Add(Me.cmbTipoEntrada13)
        Me.GroupBox40.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox40.Location = New System.Drawing.Point(14, 459)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox40.TabIndex = 21
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "Input 13"
        '
        'rbnCloseEntrada13
        '
        Me.rbnCloseEntrada13.AutoSize = True
        Me.rbnCloseEntrada13.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseEntrada13.Location = New System.Drawing.Point(136, 114)
        Me.rbnCloseEntrada13.Name = "rbnCloseEntrada13"
        Me.rbnCloseEntrada13.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseEntrada13.TabIndex = 21
        Me.rbnCloseEntrada13.Text = "N.C."
        Me.rbnCloseEntrada13.UseVisualStyleBackColor = True
        '
        'rbnOpenEntrada13
        '
        Me.rbnOpenEntrada13.AutoSize = True
        Me.rbnOpenEntrada13.Checked = True
        Me.rbnOpenEntrada13.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenEntrada13.Location = New System.Drawing.Point(43, 114)
        Me.rbnOpenEntrada13.Name = "rbnOpenEntrada13"
        Me.rbnOpenEntrada13.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenEntrada13.TabIndex = 21
        Me.rbnOpenEntrada13.TabStop = True
        Me.rbnOpenEntrada13.Text = "N.O."
        Me.rbnOpenEntrada13.UseVisualStyleBackColor = True
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(6, 56)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(72, 20)
        Me.Label81.TabIndex = 18
        Me.Label81.Text = "Timing (s)"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(6, 85)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(138, 20)
        Me.Label82.TabIndex = 18
        Me.Label82.Text = "Remanence (min)"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(6, 25)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(42, 20)
        Me.Label83.TabIndex = 18
        Me.Label83.Text = "Type"
        '
        'nudTempoEntrada13
        '
        Me.nudTempoEntrada13.DecimalPlaces = 1
        Me.nudTempoEntrada13.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTempoEntrada13.Location = New System.Drawing.Point(150, 53)
        Me.nudTempoEntrada13.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTempoEntrada13.Name = "nudTempoEntrada13"
        Me.nudTempoEntrada13.Size = New System.Drawing.Size(76, 26)
        Me.nudTempoEntrada13.TabIndex = 20
        '
        'nudRemaEntrada13
        '
        Me.nudRemaEntrada13.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudRemaEntrada13.Location = New System.Drawing.Point(150, 82)
        Me.nudRemaEntrada13.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.nudRemaEntrada13.Name = "nudRemaEntrada13"
        Me.nudRemaEntrada13.Size = New System.Drawing.Size(76, 26)
        Me.nudRemaEntrada13.TabIndex = 20
        '
        'cmbTipoEntrada13
        '
        Me.cmbTipoEntrada13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoEntrada13.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoEntrada13.FormattingEnabled = True
        Me.cmbTipoEntrada13.Items.AddRange(New Object() {"Disabled", "Monostable", "Bistable"})
        Me.cmbTipoEntrada13.Location = New System.Drawing.Point(104, 21)
        Me.cmbTipoEntrada13.Name = "cmbTipoEntrada13"
        Me.cmbTipoEntrada13.Size = New System.Drawing.Size(122, 28)
        Me.cmbTipoEntrada13.TabIndex = 19
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.rbnCloseEntrada9)
        Me.GroupBox36.Controls.Add(Me.rbnOpenEntrada9)
        Me.GroupBox36.Controls.Add(Me.Label69)
        Me.GroupBox36.Controls.Add(Me.Label70)
        Me.GroupBox36.Controls.Add(Me.Label71)
        Me.GroupBox36.Controls.Add(Me.nudTempoEntrada9)
        Me.GroupBox36.Controls.Add(Me.nudRemaEntrada9)
        Me.GroupBox36.Controls.Add(Me.cmbTipoEntrada9)
        Me.GroupBox36.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox36.Location = New System.Drawing.Point(14, 308)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox36.TabIndex = 21
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "Input 9"
        '
        'rbnCloseEntrada9
        '
        Me.rbnCloseEntrada9.AutoSize = True
        Me.rbnCloseEntrada9.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseEntrada9.Location = New System.Drawing.Point(136, 114)
        Me.rbnCloseEntrada9.Name = "rbnCloseEntrada9"
        Me.rbnCloseEntrada9.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseEntrada9.TabIndex = 21
        Me.rbnCloseEntrada9.Text = "N.C."
        Me.rbnCloseEntrada9.UseVisualStyleBackColor = True
        '
        'rbnOpenEntrada9
        '
        Me.rbnOpenEntrada9.AutoSize = True
        Me.rbnOpenEntrada9.Checked = True
        Me.rbnOpenEntrada9.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenEntrada9.Location = New System.Drawing.Point(43, 114)
        Me.rbnOpenEntrada9.Name = "rbnOpenEntrada9"
        Me.rbnOpenEntrada9.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenEntrada9.TabIndex = 21
        Me.rbnOpenEntrada9.TabStop = True
        Me.rbnOpenEntrada9.Text = "N.O."
        Me.rbnOpenEntrada9.UseVisualStyleBackColor = True
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(6, 56)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(72, 20)
        Me.Label69.TabIndex = 18
        Me.Label69.Text = "Timing (s)"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(6, 85)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(138, 20)
        Me.Label70.TabIndex = 18
        Me.Label70.Text = "Remanence (min)"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(6, 25)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(42, 20)
        Me.Label71.TabIndex = 18
        Me.Label71.Text = "Type"
        '
        'nudTempoEntrada9
        '
        Me.nudTempoEntrada9.DecimalPlaces = 1
        Me.nudTempoEntrada9.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTempoEntrada9.Location = New System.Drawing.Point(150, 53)
        Me.nudTempoEntrada9.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTempoEntrada9.Name = "nudTempoEntrada9"
        Me.nudTempoEntrada9.Size = New System.Drawing.Size(76, 26)
        Me.nudTempoEntrada9.TabIndex = 20
        '
        'nudRemaEntrada9
        '
        Me.nudRemaEntrada9.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudRemaEntrada9.Location = New System.Drawing.Point(150, 82)
        Me.nudRemaEntrada9.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.nudRemaEntrada9.Name = "nudRemaEntrada9"
        Me.nudRemaEntrada9.Size = New System.Drawing.Size(76, 26)
        Me.nudRemaEntrada9.TabIndex = 20
        '
        'cmbTipoEntrada9
        '
        Me.cmbTipoEntrada9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoEntrada9.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoEntrada9.FormattingEnabled = True
        Me.cmbTipoEntrada9.Items.AddRange(New Object() {"Disabled", "Monostable", "Bistable"})
        Me.cmbTipoEntrada9.Location = New System.Drawing.Point(104, 21)
        Me.cmbTipoEntrada9.Name = "cmbTipoEntrada9"
        Me.cmbTipoEntrada9.Size = New System.Drawing.Size(122, 28)
        Me.cmbTipoEntrada9.TabIndex = 19
        '
        'GroupBox39
        '
        Me.GroupBox39.Controls.Add(Me.rbnCloseEntrada14)
        Me.GroupBox39.Controls.Add(Me.rbnOpenEntrada14)
        Me.GroupBox39.Controls.Add(Me.Label78)
        Me.GroupBox39.Controls.Add(Me.Label79)
        Me.GroupBox39.Controls.Add(Me.Label80)
        Me.GroupBox39.Controls.Add(Me.nudTempoEntrada14)
        Me.GroupBox39.Controls.Add(Me.nudRemaEntrada14)
        Me.GroupBox39.Controls.Add(Me.cmbTipoEntrada14)
        Me.GroupBox39.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox39.Location = New System.Drawing.Point(270, 459)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox39.TabIndex = 21
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = "Input 14"
        '
        'rbnCloseEntrada14
        '
        Me.rbnCloseEntrada14.AutoSize = True
        Me.rbnCloseEntrada14.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseEntrada14.Location = New System.Drawing.Point(136, 114)
        Me.rbnCloseEntrada14.Name = "rbnCloseEntrada14"
        Me.rbnCloseEntrada14.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseEntrada14.TabIndex = 21
        Me.rbnCloseEntrada14.Text = "N.C."
        Me.rbnCloseEntrada14.UseVisualStyleBackColor = True
        '
        'rbnOpenEntrada14
        '
        Me.rbnOpenEntrada14.AutoSize = True
        Me.rbnOpenEntrada14.Checked = True
        Me.rbnOpenEntrada14.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenEntrada14.Location = New System.Drawing.Point(43, 114)
        Me.rbnOpenEntrada14.Name = "rbnOpenEntrada14"
        Me.rbnOpenEntrada14.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenEntrada14.TabIndex = 21
        Me.rbnOpenEntrada14.TabStop = True
        Me.rbnOpenEntrada14.Text = "N.O."
        Me.rbnOpenEntrada14.UseVisualStyleBackColor = True
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(6, 56)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(72, 20)
        Me.Label78.TabIndex = 18
        Me.Label78.Text = "Timing (s)"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(6, 85)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(138, 20)
        Me.Label79.TabIndex = 18
        Me.Label79.Text = "Remanence (min)"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(6, 25)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(42, 20)
        Me.Label80.TabIndex = 18
        Me.Label80.Text = "Type"
        '
        'nudTempoEntrada14
        '
        Me.nudTempoEntrada14.DecimalPlaces = 1
        Me.nudTempoEntrada14.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTempoEntrada14.Location = New System.Drawing.Point(150, 53)
        Me.nudTempoEntrada14.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTempoEntrada14.Name = "nudTempoEntrada14"
        Me.nudTempoEntrada14.Size = New System.Drawing.Size(76, 26)
        Me.nudTempoEntrada14.TabIndex = 20
        '
        'nudRemaEntrada14
        '
        Me.nudRemaEntrada14.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudRemaEntrada14.Location = New System.Drawing.Point(150, 82)
        Me.nudRemaEntrada14.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.nudRemaEntrada14.Name = "nudRemaEntrada14"
        Me.nudRemaEntrada14.Size = New System.Drawing.Size(76, 26)
        Me.nudRemaEntrada14.TabIndex = 20
        '
        'cmbTipoEntrada14
        '
        Me.cmbTipoEntrada14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoEntrada14.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoEntrada14.FormattingEnabled = True
        Me.cmbTipoEntrada14.Items.AddRange(New Object() {"Disabled", "Monostable", "Bistable"})
        Me.cmbTipoEntrada14.Location = New System.Drawing.Point(104, 21)
        Me.cmbTipoEntrada14.Name = "cmbTipoEntrada14"
        Me.cmbTipoEntrada14.Size = New System.Drawing.Size(122, 28)
        Me.cmbTipoEntrada14.TabIndex = 19
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.rbnCloseEntrada10)
        Me.GroupBox35.Controls.Add(Me.rbnOpenEntrada10)
        Me.GroupBox35.Controls.Add(Me.Label66)
        Me.GroupBox35.Controls.Add(Me.Label67)
        Me.GroupBox35.Controls.Add(Me.Label68)
        Me.GroupBox35.Controls.Add(Me.nudTempoEntrada10)
        Me.GroupBox35.Controls.Add(Me.nudRemaEntrada10)
        Me.GroupBox35.Controls.Add(Me.cmbTipoEntrada10)
        Me.GroupBox35.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox35.Location = New System.Drawing.Point(270, 308)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox35.TabIndex = 21
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "Input 10"
        '
        'rbnCloseEntrada10
        '
        Me.rbnCloseEntrada10.AutoSize = True
        Me.rbnCloseEntrada10.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseEntrada10.Location = New System.Drawing.Point(136, 114)
        Me.rbnCloseEntrada10.Name = "rbnCloseEntrada10"
        Me.rbnCloseEntrada10.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseEntrada10.TabIndex = 21
        Me.rbnCloseEntrada10.Text = "N.C."
        Me.rbnCloseEntrada10.UseVisualStyleBackColor = True
        '
        'rbnOpenEntrada10
        '
        Me.rbnOpenEntrada10.AutoSize = True
        Me.rbnOpenEntrada10.Checked = True
        Me.rbnOpenEntrada10.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenEntrada10.Location = New System.Drawing.Point(43, 114)
        Me.rbnOpenEntrada10.Name = "rbnOpenEntrada10"
        Me.rbnOpenEntrada10.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenEntrada10.TabIndex = 21
        Me.rbnOpenEntrada10.TabStop = True
        Me.rbnOpenEntrada10.Text = "N.O."
        Me.rbnOpenEntrada10.UseVisualStyleBackColor = True
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(6, 56)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(72, 20)
        Me.Label66.TabIndex = 18
        Me.Label66.Text = "Timing (s)"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(6, 85)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(138, 20)
        Me.Label67.TabIndex = 18
        Me.Label67.Text = "Remanence (min)"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(6, 25)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(42, 20)
        Me.Label68.TabIndex = 18
        Me.Label68.Text = "Type"
        '
        'nudTempoEntrada10
        '
        Me.nudTempoEntrada10.DecimalPlaces = 1
        Me.nudTempoEntrada10.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTempoEntrada10.Location = New System.Drawing.Point(150, 53)
        Me.nudTempoEntrada10.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTempoEntrada10.Name = "nudTempoEntrada10"
        Me.nudTempoEntrada10.Size = New System.Drawing.Size(76, 26)
        Me.nudTempoEntrada10.TabIndex = 20
        '
        'nudRemaEntrada10
        '
        Me.nudRemaEntrada10.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudRemaEntrada10.Location = New System.Drawing.Point(150, 82)
        Me.nudRemaEntrada10.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.nudRemaEntrada10.Name = "nudRemaEntrada10"
        Me.nudRemaEntrada10.Size = New System.Drawing.Size(76, 26)
        Me.nudRemaEntrada10.TabIndex = 20
        '
        'cmbTipoEntrada10
        '
        Me.cmbTipoEntrada10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoEntrada10.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoEntrada10.FormattingEnabled = True
        Me.cmbTipoEntrada10.Items.AddRange(New Object() {"Disabled", "Monostable", "Bistable"})
        Me.cmbTipoEntrada10.Location = New System.Drawing.Point(104, 21)
        Me.cmbTipoEntrada10.Name = "cmbTipoEntrada10"
        Me.cmbTipoEntrada10.Size = New System.Drawing.Size(122, 28)
        Me.cmbTipoEntrada10.TabIndex = 19
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.rbnCloseEntrada15)
        Me.GroupBox38.Controls.Add(Me.rbnOpenEntrada15)
        Me.GroupBox38.Controls.Add(Me.Label75)
        Me.GroupBox38.Controls.Add(Me.Label76)
        Me.GroupBox38.Controls.Add(Me.Label77)
        Me.GroupBox38.Controls.Add(Me.nudTempoEntrada15)
        Me.GroupBox38.Controls.Add(Me.nudRemaEntrada15)
        Me.GroupBox38.Controls.Add(Me.cmbTipoEntrada15)
        Me.GroupBox38.Enabled = False
        Me.GroupBox38.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox38.Location = New System.Drawing.Point(526, 459)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox38.TabIndex = 21
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "Input 15"
        '
        'rbnCloseEntrada15
        '
        Me.rbnCloseEntrada15.AutoSize = True
        Me.rbnCloseEntrada15.Enabled = False
        Me.rbnCloseEntrada15.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseEntrada15.Location = New System.Drawing.Point(136, 114)
        Me.rbnCloseEntrada15.Name = "rbnCloseEntrada15"
        Me.rbnCloseEntrada15.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseEntrada15.TabIndex = 21
        Me.rbnCloseEntrada15.Text = "N.C."
        Me.rbnCloseEntrada15.UseVisualStyleBackColor = True
        '
        'rbnOpenEntrada15
        '
        Me.rbnOpenEntrada15.AutoSize = True
        Me.rbnOpenEntrada15.Checked = True
        Me.rbnOpenEntrada15.Enabled = False
        Me.rbnOpenEntrada15.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenEntrada15.Location = New System.Drawing.Point(43, 114)
        Me.rbnOpenEntrada15.Name = "rbnOpenEntrada15"
        Me.rbnOpenEntrada15.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenEntrada15.TabIndex = 21
        Me.rbnOpenEntrada15.TabStop = True
        Me.rbnOpenEntrada15.Text = "N.O."
        Me.rbnOpenEntrada15.UseVisualStyleBackColor = True
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Enabled = False
        Me.Label75.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(6, 56)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(72, 20)
        Me.Label75.TabIndex = 18
        Me.Label75.Text = "Timing (s)"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Enabled = False
        Me.Label76.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(6, 85)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(138, 20)
        Me.Label76.TabIndex = 18
        Me.Label76.Text = "Remanence (min)"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Enabled = False
        Me.Label77.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(6, 25)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(42, 20)
        Me.Label77.TabIndex = 18
        Me.Label77.Text = "Type"
        '
        'nudTempoEntrada15
        '
        Me.nudTempoEntrada15.DecimalPlaces = 1
        Me.nudTempoEntrada15.Enabled = False
        Me.nudTempoEntrada15.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTempoEntrada15.Location = New System.Drawing.Point(150, 53)
        Me.nudTempoEntrada15.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTempoEntrada15.Name = "nudTempoEntrada15"
        Me.nudTempoEntrada15.Size = New System.Drawing.Size(76, 26)
        Me.nudTempoEntrada15.TabIndex = 20
        '
        'nudRemaEntrada15
        '
        Me.nudRemaEntrada15.Enabled = False
        Me.nudRemaEntrada15.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudRemaEntrada15.Location = New System.Drawing.Point(150, 82)
        Me.nudRemaEntrada15.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.nudRemaEntrada15.Name = "nudRemaEntrada15"
        Me.nudRemaEntrada15.Size = New System.Drawing.Size(76, 26)
        Me.nudRemaEntrada15.TabIndex = 20
        '
        'cmbTipoEntrada15
        '
        Me.cmbTipoEntrada15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoEntrada15.Enabled = False
        Me.cmbTipoEntrada15.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoEntrada15.FormattingEnabled = True
        Me.cmbTipoEntrada15.Items.AddRange(New Object() {"Disabled", "Monostable", "Bistable"})
        Me.cmbTipoEntrada15.Location = New System.Drawing.Point(104, 21)
        Me.cmbTipoEntrada15.Name = "cmbTipoEntrada15"
        Me.cmbTipoEntrada15.Size = New System.Drawing.Size(122, 28)
        Me.cmbTipoEntrada15.TabIndex = 19
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.rbnCloseEntrada11)
        Me.GroupBox34.Controls.Add(Me.rbnOpenEntrada11)
        Me.GroupBox34.Controls.Add(Me.Label63)
        Me.GroupBox34.Controls.Add(Me.Label64)
        Me.GroupBox34.Controls.Add(Me.Label65)
        Me.GroupBox34.Controls.Add(Me.nudTempoEntrada11)
        Me.GroupBox34.Controls.Add(Me.nudRemaEntrada11)
        Me.GroupBox34.Controls.Add(Me.cmbTipoEntrada11)
        Me.GroupBox34.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox34.Location = New System.Drawing.Point(526, 308)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox34.TabIndex = 21
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "Input 11"
        '
        'rbnCloseEntrada11
        '
        Me.rbnCloseEntrada11.AutoSize = True
        Me.rbnCloseEntrada11.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseEntrada11.Location = New System.Drawing.Point(136, 114)
        Me.rbnCloseEntrada11.Name = "rbnCloseEntrada11"
        Me.rbnCloseEntrada11.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseEntrada11.TabIndex = 21
        Me.rbnCloseEntrada11.Text = "N.C."
        Me.rbnCloseEntrada11.UseVisualStyleBackColor = True
        '
        'rbnOpenEntrada11
        '
        Me.rbnOpenEntrada11.AutoSize = True
        Me.rbnOpenEntrada11.Checked = True
        Me.rbnOpenEntrada11.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenEntrada11.Location = New System.Drawing.Point(43, 114)
        Me.rbnOpenEntrada11.Name = "rbnOpenEntrada11"
        Me.rbnOpenEntrada11.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenEntrada11.TabIndex = 21
        Me.rbnOpenEntrada11.TabStop = True
        Me.rbnOpenEntrada11.Text = "N.O."
        Me.rbnOpenEntrada11.UseVisualStyleBackColor = True
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(6, 56)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(72, 20)
        Me.Label63.TabIndex = 18
        Me.Label63.Text = "Timing (s)"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(6, 85)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(138, 20)
        Me.Label64.TabIndex = 18
        Me.Label64.Text = "Remanence (min)"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(6, 25)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(42, 20)
        Me.Label65.TabIndex = 18
        Me.Label65.Text = "Type"
        '
        'nudTempoEntrada11
        '
        Me.nudTempoEntrada11.DecimalPlaces = 1
        Me.nudTempoEntrada11.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTempoEntrada11.Location = New System.Drawing.Point(150, 53)
        Me.nudTempoEntrada11.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTempoEntrada11.Name = "nudTempoEntrada11"
        Me.nudTempoEntrada11.Size = New System.Drawing.Size(76, 26)
        Me.nudTempoEntrada11.TabIndex = 20
        '
        'nudRemaEntrada11
        '
        Me.nudRemaEntrada11.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudRemaEntrada11.Location = New System.Drawing.Point(150, 82)
        Me.nudRemaEntrada11.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.nudRemaEntrada11.Name = "nudRemaEntrada11"
        Me.nudRemaEntrada11.Size = New System.Drawing.Size(76, 26)
        Me.nudRemaEntrada11.TabIndex = 20
        '
        'cmbTipoEntrada11
        '
        Me.cmbTipoEntrada11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoEntrada11.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoEntrada11.FormattingEnabled = True
        Me.cmbTipoEntrada11.Items.AddRange(New Object() {"Disabled", "Monostable", "Bistable"})
        Me.cmbTipoEntrada11.Location = New System.Drawing.Point(104, 21)
        Me.cmbTipoEntrada11.Name = "cmbTipoEntrada11"
        Me.cmbTipoEntrada11.Size = New System.Drawing.Size(122, 28)
        Me.cmbTipoEntrada11.TabIndex = 19
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.rbnCloseEntrada7)
        Me.GroupBox32.Controls.Add(Me.rbnOpenEntrada7)
        Me.GroupBox32.Controls.Add(Me.Label57)
        Me.GroupBox32.Controls.Add(Me.Label58)
        Me.GroupBox32.Controls.Add(Me.Label59)
        Me.GroupBox32.Controls.Add(Me.nudTempoEntrada7)
        Me.GroupBox32.Controls.Add(Me.nudRemaEntrada7)
        Me.GroupBox32.Controls.Add(Me.cmbTipoEntrada7)
        Me.GroupBox32.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox32.Location = New System.Drawing.Point(526, 157)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox32.TabIndex = 21
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "Input 7"
        '
        'rbnCloseEntrada7
        '
        Me.rbnCloseEntrada7.AutoSize = True
        Me.rbnCloseEntrada7.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseEntrada7.Location = New System.Drawing.Point(136, 114)
        Me.rbnCloseEntrada7.Name = "rbnCloseEntrada7"
        Me.rbnCloseEntrada7.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseEntrada7.TabIndex = 21
        Me.rbnCloseEntrada7.Text = "N.C."
        Me.rbnCloseEntrada7.UseVisualStyleBackColor = True
        '
        'rbnOpenEntrada7
        '
        Me.rbnOpenEntrada7.AutoSize = True
        Me.rbnOpenEntrada7.Checked = True
        Me.rbnOpenEntrada7.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenEntrada7.Location = New System.Drawing.Point(43, 114)
        Me.rbnOpenEntrada7.Name = "rbnOpenEntrada7"
        Me.rbnOpenEntrada7.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenEntrada7.TabIndex = 21
        Me.rbnOpenEntrada7.TabStop = True
        Me.rbnOpenEntrada7.Text = "N.O."
        Me.rbnOpenEntrada7.UseVisualStyleBackColor = True
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(6, 56)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(72, 20)
        Me.Label57.TabIndex = 18
        Me.Label57.Text = "Timing (s)"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(6, 85)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(138, 20)
        Me.Label58.TabIndex = 18
        Me.Label58.Text = "Remanence (min)"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(6, 25)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(42, 20)
        Me.Label59.TabIndex = 18
        Me.Label59.Text = "Type"
        '
        'nudTempoEntrada7
        '
        Me.nudTempoEntrada7.DecimalPlaces = 1
        Me.nudTempoEntrada7.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTempoEntrada7.Location = New System.Drawing.Point(150, 53)
        Me.nudTempoEntrada7.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTempoEntrada7.Name = "nudTempoEntrada7"
        Me.nudTempoEntrada7.Size = New System.Drawing.Size(76, 26)
        Me.nudTempoEntrada7.TabIndex = 20
        '
        'nudRemaEntrada7
        '
        Me.nudRemaEntrada7.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudRemaEntrada7.Location = New System.Drawing.Point(150, 82)
        Me.nudRemaEntrada7.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.nudRemaEntrada7.Name = "nudRemaEntrada7"
        Me.nudRemaEntrada7.Size = New System.Drawing.Size(76, 26)
        Me.nudRemaEntrada7.TabIndex = 20
        '
        'cmbTipoEntrada7
        '
        Me.cmbTipoEntrada7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoEntrada7.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoEntrada7.FormattingEnabled = True
        Me.cmbTipoEntrada7.Items.AddRange(New Object() {"Disabled", "Monostable", "Bistable"})
        Me.cmbTipoEntrada7.Location = New System.Drawing.Point(104, 21)
        Me.cmbTipoEntrada7.Name = "cmbTipoEntrada7"
        Me.cmbTipoEntrada7.Size = New System.Drawing.Size(122, 28)
        Me.cmbTipoEntrada7.TabIndex = 19
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.GroupBox19)
        Me.TabPage2.Controls.Add(Me.GroupBox14)
        Me.TabPage2.Controls.Add(Me.GroupBox13)
        Me.TabPage2.Controls.Add(Me.GroupBox9)
        Me.TabPage2.Controls.Add(Me.GroupBox47)
        Me.TabPage2.Controls.Add(Me.GroupBox43)
        Me.TabPage2.Controls.Add(Me.GroupBox46)
        Me.TabPage2.Controls.Add(Me.GroupBox18)
        Me.TabPage2.Controls.Add(Me.GroupBox15)
        Me.TabPage2.Controls.Add(Me.GroupBox12)
        Me.TabPage2.Controls.Add(Me.GroupBox10)
        Me.TabPage2.Controls.Add(Me.GroupBox17)
        Me.TabPage2.Controls.Add(Me.GroupBox16)
        Me.TabPage2.Controls.Add(Me.GroupBox44)
        Me.TabPage2.Controls.Add(Me.GroupBox42)
        Me.TabPage2.Controls.Add(Me.GroupBox11)
        Me.TabPage2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.TabPage2.Location = New System.Drawing.Point(4, 29)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1032, 615)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "  OUTPUTS  "
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox47
        '
        Me.GroupBox47.Controls.Add(Me.rbnCloseSalida17)
        Me.GroupBox47.Controls.Add(Me.rbnOpenSalida17)
        Me.GroupBox47.Controls.Add(Me.Label92)
        Me.GroupBox47.Controls.Add(Me.nudTiempoSalida17)
        Me.GroupBox47.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox47.Location = New System.Drawing.Point(25, 492)
        Me.GroupBox47.Name = "GroupBox47"
        Me.GroupBox47.Size = New System.Drawing.Size(240, 108)
        Me.GroupBox47.TabIndex = 21
        Me.GroupBox47.TabStop = False
        Me.GroupBox47.Text = "Output 17"
        '
        'rbnCloseSalida17
        '
        Me.rbnCloseSalida17.AutoSize = True
        Me.rbnCloseSalida17.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseSalida17.Location = New System.Drawing.Point(128, 76)
        Me.rbnCloseSalida17.Name = "rbnCloseSalida17"
        Me.rbnCloseSalida17.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseSalida17.TabIndex = 21
        Me.rbnCloseSalida17.TabStop = True
        Me.rbnCloseSalida17.Text = "N.C."
        Me.rbnCloseSalida17.UseVisualStyleBackColor = True
        '
        'rbnOpenSalida17
        '
        Me.rbnOpenSalida17.AutoSize = True
        Me.rbnOpenSalida17.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenSalida17.Location = New System.Drawing.Point(35, 76)
        Me.rbnOpenSalida17.Name = "rbnOpenSalida17"
        Me.rbnOpenSalida17.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenSalida17.TabIndex = 21
        Me.rbnOpenSalida17.TabStop = True
        Me.rbnOpenSalida17.Text = "N.O."
        Me.rbnOpenSalida17.UseVisualStyleBackColor = True
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(6, 36)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(140, 20)
        Me.Label92.TabIndex = 18
        Me.Label92.Text = "Activation time (s)"
        '
        'nudTiempoSalida17
        '
        Me.nudTiempoSalida17.DecimalPlaces = 1
        Me.nudTiempoSalida17.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTiempoSalida17.Location = New System.Drawing.Point(150, 33)
        Me.nudTiempoSalida17.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTiempoSalida17.Name = "nudTiempoSalida17"
        Me.nudTiempoSalida17.Size = New System.Drawing.Size(76, 26)
        Me.nudTiempoSalida17.TabIndex = 20
        '
        'GroupBox43
        '
        Me.GroupBox43.Controls.Add(Me.rbnCloseSalida11)
        Me.GroupBox43.Controls.Add(Me.rbnOpenSalida11)
        Me.GroupBox43.Controls.Add(Me.Label88)
        Me.GroupBox43.Controls.Add(Me.nudTiempoSalida11)
        Me.GroupBox43.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox43.Location = New System.Drawing.Point(527, 264)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Size = New System.Drawing.Size(240, 108)
        Me.GroupBox43.TabIndex = 21
        Me.GroupBox43.TabStop = False
        Me.GroupBox43.Text = "Output 11"
        '
        'rbnCloseSalida11
        '
        Me.rbnCloseSalida11.AutoSize = True
        Me.rbnCloseSalida11.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseSalida11.Location = New System.Drawing.Point(128, 76)
        Me.rbnCloseSalida11.Name = "rbnCloseSalida11"
        Me.rbnCloseSalida11.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseSalida11.TabIndex = 21
        Me.rbnCloseSalida11.TabStop = True
        Me.rbnCloseSalida11.Text = "N.C."
        Me.rbnCloseSalida11.UseVisualStyleBackColor = True
        '
        'rbnOpenSalida11
        '
        Me.rbnOpenSalida11.AutoSize = True
        Me.rbnOpenSalida11.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenSalida11.Location = New System.Drawing.Point(35, 76)
        Me.rbnOpenSalida11.Name = "rbnOpenSalida11"
        Me.rbnOpenSalida11.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenSalida11.TabIndex = 21
        Me.rbnOpenSalida11.TabStop = True
        Me.rbnOpenSalida11.Text = "N.O."
        Me.rbnOpenSalida11.UseVisualStyleBackColor = True
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(6, 36)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(140, 20)
        Me.Label88.TabIndex = 18
        Me.Label88.Text = "Activation time (s)"
        '
        'nudTiempoSalida11
        '
        Me.nudTiempoSalida11.DecimalPlaces = 1
        Me.nudTiempoSalida11.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTiempoSalida11.Location = New System.Drawing.Point(150, 33)
        Me.nudTiempoSalida11.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTiempoSalida11.Name = "nudTiempoSalida11"
        Me.nudTiempoSalida11.Size = New System.Drawing.Size(76, 26)
        Me.nudTiempoSalida11.TabIndex = 20
        '
        'GroupBox46
        '
        Me.GroupBox46.Controls.Add(Me.rbnCloseSalida13)
        Me.GroupBox46.Controls.Add(Me.rbnOpenSalida13)
        Me.GroupBox46.Controls.Add(Me.Label91)
        Me.GroupBox46.Controls.Add(Me.nudTiempoSalida13)
        Me.GroupBox46.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox46.Location = New System.Drawing.Point(25, 378)
        Me.GroupBox46.Name = "GroupBox46"
        Me.GroupBox46.Size = New System.Drawing.Size(240, 108)
        Me.GroupBox46.TabIndex = 21
        Me.GroupBox46.TabStop = False
        Me.GroupBox46.Text = "Output 13"
        '
        'rbnCloseSalida13
        '
        Me.rbnCloseSalida13.AutoSize = True
        Me.rbnCloseSalida13.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseSalida13.Location = New System.Drawing.Point(128, 76)
        Me.rbnCloseSalida13.Name = "rbnCloseSalida13"
        Me.rbnCloseSalida13.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseSalida13.TabIndex = 21
        Me.rbnCloseSalida13.TabStop = True
        Me.rbnCloseSalida13.Text = "N.C."
        Me.rbnCloseSalida13.UseVisualStyleBackColor = True
        '
        'rbnOpenSalida13
        '
        Me.rbnOpenSalida13.AutoSize = True
        Me.rbnOpenSalida13.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenSalida13.Location = New System.Drawing.Point(35, 76)
        Me.rbnOpenSalida13.Name = "rbnOpenSalida13"
        Me.rbnOpenSalida13.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenSalida13.TabIndex = 21
        Me.rbnOpenSalida13.TabStop = True
        Me.rbnOpenSalida13.Text = "N.O."
        Me.rbnOpenSalida13.UseVisualStyleBackColor = True
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(6, 36)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(140, 20)
        Me.Label91.TabIndex = 18
        Me.Label91.Text = "Activation time (s)"
        '
        'nudTiempoSalida13
        '
        Me.nudTiempoSalida13.DecimalPlaces = 1
        Me.nudTiempoSalida13.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTiempoSalida13.Location = New System.Drawing.Point(150, 33)
        Me.nudTiempoSalida13.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTiempoSalida13.Name = "nudTiempoSalida13"
        Me.nudTiempoSalida13.Size = New System.Drawing.Size(76, 26)
        Me.nudTiempoSalida13.TabIndex = 20
        '
        'GroupBox44
        '
        Me.GroupBox44.Controls.Add(Me.rbnCloseSalida14)
        Me.GroupBox44.Controls.Add(Me.rbnOpenSalida14)
        Me.GroupBox44.Controls.Add(Me.Label89)
        Me.GroupBox44.Controls.Add(Me.nudTiempoSalida14)
        Me.GroupBox44.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox44.Location = New System.Drawing.Point(276, 378)
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.Size = New System.Drawing.Size(240, 108)
        Me.GroupBox44.TabIndex = 21
        Me.GroupBox44.TabStop = False
        Me.GroupBox44.Text = "Output 14"
        '
        'rbnCloseSalida14
        '
        Me.rbnCloseSalida14.AutoSize = True
        Me.rbnCloseSalida14.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseSalida14.Location = New System.Drawing.Point(128, 76)
        Me.rbnCloseSalida14.Name = "rbnCloseSalida14"
        Me.rbnCloseSalida14.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseSalida14.TabIndex = 21
        Me.rbnCloseSalida14.TabStop = True
        Me.rbnCloseSalida14.Text = "N.C."
        Me.rbnCloseSalida14.UseVisualStyleBackColor = True
        '
        'rbnOpenSalida14
        '
        Me.rbnOpenSalida14.AutoSize = True
        Me.rbnOpenSalida14.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenSalida14.Location = New System.Drawing.Point(35, 76)
        Me.rbnOpenSalida14.Name = "rbnOpenSalida14"
        Me.rbnOpenSalida14.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenSalida14.TabIndex = 21
        Me.rbnOpenSalida14.TabStop = True
        Me.rbnOpenSalida14.Text = "N.O."
        Me.rbnOpenSalida14.UseVisualStyleBackColor = True
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(6, 36)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(140, 20)
        Me.Label89.TabIndex = 18
        Me.Label89.Text = "Activation time (s)"
        '
        'nudTiempoSalida14
        '
        Me.nudTiempoSalida14.DecimalPlaces = 1
        Me.nudTiempoSalida14.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTiempoSalida14.Location = New System.Drawing.Point(150, 33)
        Me.nudTiempoSalida14.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTiempoSalida14.Name = "nudTiempoSalida14"
        Me.nudTiempoSalida14.Size = New System.Drawing.Size(76, 26)
        Me.nudTiempoSalida14.TabIndex = 20
        '
        'GroupBox42
        '
        Me.GroupBox42.Controls.Add(Me.rbnCloseSalida12)
        Me.GroupBox42.Controls.Add(Me.rbnOpenSalida12)
        Me.GroupBox42.Controls.Add(Me.Label87)
        Me.GroupBox42.Controls.Add(Me.nudTiempoSalida12)
        Me.GroupBox42.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox42.Location = New System.Drawing.Point(778, 264)
        Me.GroupBox42.Name = "GroupBox42"
        Me.GroupBox42.Size = New System.Drawing.Size(240, 108)
        Me.GroupBox42.TabIndex = 21
        Me.GroupBox42.TabStop = False
        Me.GroupBox42.Text = "Output 12"
        '
        'rbnCloseSalida12
        '
        Me.rbnCloseSalida12.AutoSize = True
        Me.rbnCloseSalida12.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseSalida12.Location = New System.Drawing.Point(128, 76)
        Me.rbnCloseSalida12.Name = "rbnCloseSalida12"
        Me.rbnCloseSalida12.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseSalida12.TabIndex = 21
        Me.rbnCloseSalida12.TabStop = True
        Me.rbnCloseSalida12.Text = "N.C."
        Me.rbnCloseSalida12.UseVisualStyleBackColor = True
        '
        'rbnOpenSalida12
        '
        Me.rbnOpenSalida12.AutoSize = True
        Me.rbnOpenSalida12.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenSalida12.Location = New System.Drawing.Point(35, 76)
        Me.rbnOpenSalida12.Name = "rbnOpenSalida12"
        Me.rbnOpenSalida12.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenSalida12.TabIndex = 21
        Me.rbnOpenSalida12.TabStop = True
        Me.rbnOpenSalida12.Text = "N.O."
        Me.rbnOpenSalida12.UseVisualStyleBackColor = True
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(6, 36)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(140, 20)
        Me.Label87.TabIndex = 18
        Me.Label87.Text = "Activation time (s)"
        '
        'nudTiempoSalida12
        '
        Me.nudTiempoSalida12.DecimalPlaces = 1
        Me.nudTiempoSalida12.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTiempoSalida12.Location = New System.Drawing.Point(150, 33)
        Me.nudTiempoSalida12.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTiempoSalida12.Name = "nudTiempoSalida12"
        Me.nudTiempoSalida12.Size = New System.Drawing.Size(76, 26)
        Me.nudTiempoSalida12.TabIndex = 20
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox20)
        Me.TabPage3.Controls.Add(Me.GroupBox45)
        Me.TabPage3.Controls.Add(Me.GroupBox31)
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Controls.Add(Me.GroupBox30)
        Me.TabPage3.Controls.Add(Me.GroupBox29)
        Me.TabPage3.Controls.Add(Me.GroupBox21)
        Me.TabPage3.Controls.Add(Me.GroupBox49)
        Me.TabPage3.Controls.Add(Me.GroupBox28)
        Me.TabPage3.Controls.Add(Me.GroupBox22)
        Me.TabPage3.Controls.Add(Me.GroupBox48)
        Me.TabPage3.Controls.Add(Me.GroupBox27)
        Me.TabPage3.Controls.Add(Me.GroupBox23)
        Me.TabPage3.Controls.Add(Me.GroupBox26)
        Me.TabPage3.Controls.Add(Me.GroupBox24)
        Me.TabPage3.Controls.Add(Me.GroupBox25)
        Me.TabPage3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.TabPage3.Location = New System.Drawing.Point(4, 29)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
    End Sub

End Class
