Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Me.nudUmbralMaxV8.Location = New System.Drawing.Point(174, 36)
        Me.nudUmbralMaxV8.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMaxV8.Name = "nudUmbralMaxV8"
        Me.nudUmbralMaxV8.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMaxV8.TabIndex = 20
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(2, 103)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(173, 20)
        Me.Label113.TabIndex = 22
        Me.Label113.Text = "Setting: V8 x                 +"
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.nudOffsetI6)
        Me.GroupBox22.Controls.Add(Me.nudFactorI6)
        Me.GroupBox22.Controls.Add(Me.Label37)
        Me.GroupBox22.Controls.Add(Me.Label38)
        Me.GroupBox22.Controls.Add(Me.nudUmbralMinI6)
        Me.GroupBox22.Controls.Add(Me.nudUmbralMaxI6)
        Me.GroupBox22.Controls.Add(Me.Label123)
        Me.GroupBox22.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox22.Location = New System.Drawing.Point(14, 459)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox22.TabIndex = 21
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Current I6"
        '
        'nudOffsetI6
        '
        Me.nudOffsetI6.DecimalPlaces = 2
        Me.nudOffsetI6.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudOffsetI6.Location = New System.Drawing.Point(174, 100)
        Me.nudOffsetI6.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudOffsetI6.Minimum = New Decimal(New Integer() {1569325055, 23283064, 0, -2147352576})
        Me.nudOffsetI6.Name = "nudOffsetI6"
        Me.nudOffsetI6.Size = New System.Drawing.Size(60, 26)
        Me.nudOffsetI6.TabIndex = 23
        '
        'nudFactorI6
        '
        Me.nudFactorI6.DecimalPlaces = 2
        Me.nudFactorI6.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFactorI6.Location = New System.Drawing.Point(99, 100)
        Me.nudFactorI6.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudFactorI6.Name = "nudFactorI6"
        Me.nudFactorI6.Size = New System.Drawing.Size(60, 26)
        Me.nudFactorI6.TabIndex = 24
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(2, 71)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(132, 20)
        Me.Label37.TabIndex = 18
        Me.Label37.Text = "Disable alarm (A)"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(2, 39)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(129, 20)
        Me.Label38.TabIndex = 18
        Me.Label38.Text = "Enable alarm (A)"
        '
        'nudUmbralMinI6
        '
        Me.nudUmbralMinI6.DecimalPlaces = 2
        Me.nudUmbralMinI6.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMinI6.Location = New System.Drawing.Point(174, 68)
        Me.nudUmbralMinI6.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMinI6.Name = "nudUmbralMinI6"
        Me.nudUmbralMinI6.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMinI6.TabIndex = 20
        '
        'nudUmbralMaxI6
        '
        Me.nudUmbralMaxI6.DecimalPlaces = 2
        Me.nudUmbralMaxI6.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMaxI6.Location = New System.Drawing.Point(174, 36)
        Me.nudUmbralMaxI6.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMaxI6.Name = "nudUmbralMaxI6"
        Me.nudUmbralMaxI6.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMaxI6.TabIndex = 20
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(2, 103)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(175, 20)
        Me.Label123.TabIndex = 22
        Me.Label123.Text = "Setting: I6 x                   +"
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.nudOffsetVbat)
        Me.GroupBox23.Controls.Add(Me.nudFactorVbat)
        Me.GroupBox23.Controls.Add(Me.Label39)
        Me.GroupBox23.Controls.Add(Me.Label40)
        Me.GroupBox23.Controls.Add(Me.nudUmbralMinVbat)
        Me.GroupBox23.Controls.Add(Me.nudUmbralMaxVBat)
        Me.GroupBox23.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox23.Location = New System.Drawing.Point(782, 459)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox23.TabIndex = 21
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Voltage Vbat"
        '
        'nudOffsetVbat
        '
        Me.nudOffsetVbat.DecimalPlaces = 2
        Me.nudOffsetVbat.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudOffsetVbat.Location = New System.Drawing.Point(174, 112)
        Me.nudOffsetVbat.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudOffsetVbat.Minimum = New Decimal(New Integer() {1569325055, 23283064, 0, -2147352576})
        Me.nudOffsetVbat.Name = "nudOffsetVbat"
        Me.nudOffsetVbat.Size = New System.Drawing.Size(60, 26)
        Me.nudOffsetVbat.TabIndex = 23
        Me.nudOffsetVbat.Visible = False
        '
        'nudFactorVbat
        '
        Me.nudFactorVbat.DecimalPlaces = 2
        Me.nudFactorVbat.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFactorVbat.Location = New System.Drawing.Point(84, 112)
        Me.nudFactorVbat.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudFactorVbat.Name = "nudFactorVbat"
        Me.nudFactorVbat.Size = New System.Drawing.Size(60, 26)
        Me.nudFactorVbat.TabIndex = 24
        Me.nudFactorVbat.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudFactorVbat.Visible = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(2, 71)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(132, 20)
        Me.Label39.TabIndex = 18
        Me.Label39.Text = "Disable alarm (V)"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(2, 39)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(129, 20)
        Me.Label40.TabIndex = 18
        Me.Label40.Text = "Enable alarm (V)"
        '
        'nudUmbralMinVbat
        '
        Me.nudUmbralMinVbat.DecimalPlaces = 2
        Me.nudUmbralMinVbat.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMinVbat.Location = New System.Drawing.Point(174, 68)
        Me.nudUmbralMinVbat.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMinVbat.Name = "nudUmbralMinVbat"
        Me.nudUmbralMinVbat.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMinVbat.TabIndex = 20
        '
        'nudUmbralMaxVBat
        '
        Me.nudUmbralMaxVBat.DecimalPlaces = 2
        Me.nudUmbralMaxVBat.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMaxVBat.Location = New System.Drawing.Point(174, 36)
        Me.nudUmbralMaxVBat.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMaxVBat.Name = "nudUmbralMaxVBat"
        Me.nudUmbralMaxVBat.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMaxVBat.TabIndex = 20
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.nudOffsetI5)
        Me.GroupBox24.Controls.Add(Me.nudFactorI5)
        Me.GroupBox24.Controls.Add(Me.Label41)
        Me.GroupBox24.Controls.Add(Me.Label42)
        Me.GroupBox24.Controls.Add(Me.nudUmbralMinI5)
        Me.GroupBox24.Controls.Add(Me.nudUmbralMaxI5)
        Me.GroupBox24.Controls.Add(Me.Label121)
        Me.GroupBox24.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox24.Location = New System.Drawing.Point(782, 308)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox24.TabIndex = 21
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Current I5"
        '
        'nudOffsetI5
        '
        Me.nudOffsetI5.DecimalPlaces = 2
        Me.nudOffsetI5.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudOffsetI5.Location = New System.Drawing.Point(174, 100)
        Me.nudOffsetI5.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudOffsetI5.Minimum = New Decimal(New Integer() {1569325055, 23283064, 0, -2147352576})
        Me.nudOffsetI5.Name = "nudOffsetI5"
        Me.nudOffsetI5.Size = New System.Drawing.Size(60, 26)
        Me.nudOffsetI5.TabIndex = 23
        '
        'nudFactorI5
        '
        Me.nudFactorI5.DecimalPlaces = 2
        Me.nudFactorI5.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFactorI5.Location = New System.Drawing.Point(99, 100)
        Me.nudFactorI5.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudFactorI5.Name = "nudFactorI5"
        Me.nudFactorI5.Size = New System.Drawing.Size(60, 26)
        Me.nudFactorI5.TabIndex = 24
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(2, 71)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(132, 20)
        Me.Label41.TabIndex = 18
        Me.Label41.Text = "Disable alarm (A)"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(2, 39)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(129, 20)
        Me.Label42.TabIndex = 18
        Me.Label42.Text = "Enable alarm (A)"
        '
        'nudUmbralMinI5
        '
        Me.nudUmbralMinI5.DecimalPlaces = 2
        Me.nudUmbralMinI5.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMinI5.Location = New System.Drawing.Point(174, 68)
        Me.nudUmbralMinI5.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMinI5.Name = "nudUmbralMinI5"
        Me.nudUmbralMinI5.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMinI5.TabIndex = 20
        '
        'nudUmbralMaxI5
        '
        Me.nudUmbralMaxI5.DecimalPlaces = 2
        Me.nudUmbralMaxI5.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMaxI5.Location = New System.Drawing.Point(174, 36)
        Me.nudUmbralMaxI5.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMaxI5.Name = "nudUmbralMaxI5"
        Me.nudUmbralMaxI5.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMaxI5.TabIndex = 20
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(2, 103)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(175, 20)
        Me.Label121.TabIndex = 22
        Me.Label121.Text = "Setting: I5 x                   +"
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.nudOffsetV6)
        Me.GroupBox25.Controls.Add(Me.nudFactorV6)
        Me.GroupBox25.Controls.Add(Me.Label43)
        Me.GroupBox25.Controls.Add(Me.Label44)
        Me.GroupBox25.Controls.Add(Me.nudUmbralMinV6)
        Me.GroupBox25.Controls.Add(Me.nudUmbralMaxV6)
        Me.GroupBox25.Controls.Add(Me.Label109)
        Me.GroupBox25.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox25.Location = New System.Drawing.Point(270, 157)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox25.TabIndex = 21
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Voltage V6"
        '
        'nudOffsetV6
        '
        Me.nudOffsetV6.DecimalPlaces = 2
        Me.nudOffsetV6.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudOffsetV6.Location = New System.Drawing.Point(174, 100)
        Me.nudOffsetV6.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudOffsetV6.Minimum = New Decimal(New Integer() {1569325055, 23283064, 0, -2147352576})
        Me.nudOffsetV6.Name = "nudOffsetV6"
        Me.nudOffsetV6.Size = New System.Drawing.Size(60, 26)
        Me.nudOffsetV6.TabIndex = 23
        '
        'nudFactorV6
        '
        Me.nudFactorV6.DecimalPlaces = 2
        Me.nudFactorV6.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFactorV6.Location = New System.Drawing.Point(99, 100)
        Me.nudFactorV6.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudFactorV6.Name = "nudFactorV6"
        Me.nudFactorV6.Size = New System.Drawing.Size(60, 26)
        Me.nudFactorV6.TabIndex = 24
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(2, 71)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(132, 20)
        Me.Label43.TabIndex = 18
        Me.Label43.Text = "Disable alarm (V)"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(2, 39)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(129, 20)
        Me.Label44.TabIndex = 18
        Me.Label44.Text = "Enable alarm (V)"
        '
        'nudUmbralMinV6
        '
        Me.nudUmbralMinV6.DecimalPlaces = 2
        Me.nudUmbralMinV6.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMinV6.Location = New System.Drawing.Point(174, 68)
        Me.nudUmbralMinV6.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMinV6.Name = "nudUmbralMinV6"
        Me.nudUmbralMinV6.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMinV6.TabIndex = 20
        '
        'nudUmbralMaxV6
        '
        Me.nudUmbralMaxV6.DecimalPlaces = 2
        Me.nudUmbralMaxV6.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMaxV6.Location = New System.Drawing.Point(174, 36)
        Me.nudUmbralMaxV6.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMaxV6.Name = "nudUmbralMaxV6"
        Me.nudUmbralMaxV6.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMaxV6.TabIndex = 20
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(2, 103)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(173, 20)
        Me.Label109.TabIndex = 22
        Me.Label109.Text = "Setting: V6 x                 +"
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.nudOffsetI1)
        Me.GroupBox26.Controls.Add(Me.nudFactorI1)
        Me.GroupBox26.Controls.Add(Me.Label45)
        Me.GroupBox26.Controls.Add(Me.Label46)
        Me.GroupBox26.Controls.Add(Me.nudUmbralMinI1)
        Me.GroupBox26.Controls.Add(Me.nudUmbralMaxI1)
        Me.GroupBox26.Controls.Add(Me.Label115)
        Me.GroupBox26.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox26.Location = New System.Drawing.Point(14, 308)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox26.TabIndex = 21
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "Current I1"
        '
        'nudOffsetI1
        '
        Me.nudOffsetI1.DecimalPlaces = 2
        Me.nudOffsetI1.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudOffsetI1.Location = New System.Drawing.Point(174, 100)
        Me.nudOffsetI1.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudOffsetI1.Minimum = New Decimal(New Integer() {1569325055, 23283064, 0, -2147352576})
        Me.nudOffsetI1.Name = "nudOffsetI1"
        Me.nudOffsetI1.Size = New System.Drawing.Size(60, 26)
        Me.nudOffsetI1.TabIndex = 23
        '
        'nudFactorI1
        '
        Me.nudFactorI1.DecimalPlaces = 2
        Me.nudFactorI1.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFactorI1.Location = New System.Drawing.Point(99, 100)
        Me.nudFactorI1.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudFactorI1.Name = "nudFactorI1"
        Me.nudFactorI1.Size = New System.Drawing.Size(60, 26)
        Me.nudFactorI1.TabIndex = 24
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(2, 71)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(132, 20)
        Me.Label45.TabIndex = 18
        Me.Label45.Text = "Disable alarm (A)"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(2, 39)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(129, 20)
        Me.Label46.TabIndex = 18
        Me.Label46.Text = "Enable alarm (A)"
        '
        'nudUmbralMinI1
        '
        Me.nudUmbralMinI1.DecimalPlaces = 2
        Me.nudUmbralMinI1.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMinI1.Location = New System.Drawing.Point(174, 68)
        Me.nudUmbralMinI1.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMinI1.Name = "nudUmbralMinI1"
        Me.nudUmbralMinI1.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMinI1.TabIndex = 20
        '
        'nudUmbralMaxI1
        '
        Me.nudUmbralMaxI1.DecimalPlaces = 2
        Me.nudUmbralMaxI1.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMaxI1.Location = New System.Drawing.Point(174, 36)
        Me.nudUmbralMaxI1.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMaxI1.Name = "nudUmbralMaxI1"
        Me.nudUmbralMaxI1.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMaxI1.TabIndex = 20
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(2, 103)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(175, 20)
        Me.Label115.TabIndex = 22
        Me.Label115.Text = "Setting: I1 x                   +"
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.nudOffsetI7)
        Me.GroupBox27.Controls.Add(Me.nudFactorI7)
        Me.GroupBox27.Controls.Add(Me.Label47)
        Me.GroupBox27.Controls.Add(Me.Label48)
        Me.GroupBox27.Controls.Add(Me.nudUmbralMinI7)
        Me.GroupBox27.Controls.Add(Me.nudUmbralMaxI7)
        Me.GroupBox27.Controls.Add(Me.Label125)
        Me.GroupBox27.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox27.Location = New System.Drawing.Point(270, 459)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox27.TabIndex = 21
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "Current I7"
        '
        'nudOffsetI7
        '
        Me.nudOffsetI7.DecimalPlaces = 2
        Me.nudOffsetI7.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudOffsetI7.Location = New System.Drawing.Point(174, 100)
        Me.nudOffsetI7.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudOffsetI7.Minimum = New Decimal(New Integer() {1569325055, 23283064, 0, -2147352576})
        Me.nudOffsetI7.Name = "nudOffsetI7"
        Me.nudOffsetI7.Size = New System.Drawing.Size(60, 26)
        Me.nudOffsetI7.TabIndex = 23
        '
        'nudFactorI7
        '
        Me.nudFactorI7.DecimalPlaces = 2
        Me.nudFactorI7.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFactorI7.Location = New System.Drawing.Point(99, 100)
        Me.nudFactorI7.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudFactorI7.Name = "nudFactorI7"
        Me.nudFactorI7.Size = New System.Drawing.Size(60, 26)
        Me.nudFactorI7.TabIndex = 24
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(2, 71)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(132, 20)
        Me.Label47.TabIndex = 18
        Me.Label47.Text = "Disable alarm (A)"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(2, 39)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(129, 20)
        Me.Label48.TabIndex = 18
        Me.Label48.Text = "Enable alarm (A)"
        '
        'nudUmbralMinI7
        '
        Me.nudUmbralMinI7.DecimalPlaces = 2
        Me.nudUmbralMinI7.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMinI7.Location = New System.Drawing.Point(174, 68)
        Me.nudUmbralMinI7.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMinI7.Name = "nudUmbralMinI7"
        Me.nudUmbralMinI7.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMinI7.TabIndex = 20
        '
        'nudUmbralMaxI7
        '
        Me.nudUmbralMaxI7.DecimalPlaces = 2
        Me.nudUmbralMaxI7.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMaxI7.Location = New System.Drawing.Point(174, 36)
        Me.nudUmbralMaxI7.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMaxI7.Name = "nudUmbralMaxI7"
        Me.nudUmbralMaxI7.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMaxI7.TabIndex = 20
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(2, 103)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(175, 20)
        Me.Label125.TabIndex = 22
        Me.Label125.Text = "Setting: I7 x                   +"
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.nudOffsetI8)
        Me.GroupBox28.Controls.Add(Me.nudFactorI8)
        Me.GroupBox28.Controls.Add(Me.Label49)
        Me.GroupBox28.Controls.Add(Me.Label50)
        Me.GroupBox28.Controls.Add(Me.nudUmbralMinI8)
        Me.GroupBox28.Controls.Add(Me.nudUmbralMaxI8)
        Me.GroupBox28.Controls.Add(Me.Label127)
        Me.GroupBox28.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox28.Location = New System.Drawing.Point(526, 459)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox28.TabIndex = 21
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "Current I8"
        '
        'nudOffsetI8
        '
        Me.nudOffsetI8.DecimalPlaces = 2
        Me.nudOffsetI8.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudOffsetI8.Location = New System.Drawing.Point(174, 100)
        Me.nudOffsetI8.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudOffsetI8.Minimum = New Decimal(New Integer() {1569325055, 23283064, 0, -2147352576})
        Me.nudOffsetI8.Name = "nudOffsetI8"
        Me.nudOffsetI8.Size = New System.Drawing.Size(60, 26)
        Me.nudOffsetI8.TabIndex = 23
        '
        'nudFactorI8
        '
        Me.nudFactorI8.DecimalPlaces = 2
        Me.nudFactorI8.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFactorI8.Location = New System.Drawing.Point(99, 100)
        Me.nudFactorI8.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudFactorI8.Name = "nudFactorI8"
        Me.nudFactorI8.Size = New System.Drawing.Size(60, 26)
        Me.nudFactorI8.TabIndex = 24
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(2, 71)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(132, 20)
        Me.Label49.TabIndex = 18
        Me.Label49.Text = "Disable alarm (A)"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(2, 39)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(129, 20)
        Me.Label50.TabIndex = 18
        Me.Label50.Text = "Enable alarm (A)"
        '
        'nudUmbralMinI8
        '
        Me.nudUmbralMinI8.DecimalPlaces = 2
        Me.nudUmbralMinI8.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMinI8.Location = New System.Drawing.Point(174, 68)
        Me.nudUmbralMinI8.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMinI8.Name = "nudUmbralMinI8"
        Me.nudUmbralMinI8.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMinI8.TabIndex = 20
        '
        'nudUmbralMaxI8
        '
        Me.nudUmbralMaxI8.DecimalPlaces = 2
        Me.nudUmbralMaxI8.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMaxI8.Location = New System.Drawing.Point(174, 36)
        Me.nudUmbralMaxI8.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMaxI8.Name = "nudUmbralMaxI8"
        Me.nudUmbralMaxI8.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMaxI8.TabIndex = 20
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(2, 103)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(175, 20)
        Me.Label127.TabIndex = 22
        Me.Label127.Text = "Setting: I8 x                   +"
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.nudOffsetV7)
        Me.GroupBox29.Controls.Add(Me.nudFactorV7)
        Me.GroupBox29.Controls.Add(Me.Label51)
        Me.GroupBox29.Controls.Add(Me.Label52)
        Me.GroupBox29.Controls.Add(Me.nudUmbralMinV7)
        Me.GroupBox29.Controls.Add(Me.nudUmbralMaxV7)
        Me.GroupBox29.Controls.Add(Me.Label111)
        Me.GroupBox29.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox29.Location = New System.Drawing.Point(526, 157)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox29.TabIndex = 21
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "Voltage V7"
        '
        'nudOffsetV7
        '
        Me.nudOffsetV7.DecimalPlaces = 2
        Me.nudOffsetV7.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudOffsetV7.Location = New System.Drawing.Point(174, 100)
        Me.nudOffsetV7.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudOffsetV7.Minimum = New Decimal(New Integer() {1569325055, 23283064, 0, -2147352576})
        Me.nudOffsetV7.Name = "nudOffsetV7"
        Me.nudOffsetV7.Size = New System.Drawing.Size(60, 26)
        Me.nudOffsetV7.TabIndex = 23
        '
        'nudFactorV7
        '
        Me.nudFactorV7.DecimalPlaces = 2
        Me.nudFactorV7.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFactorV7.Location = New System.Drawing.Point(99, 100)
        Me.nudFactorV7.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudFactorV7.Name = "nudFactorV7"
        Me.nudFactorV7.Size = New System.Drawing.Size(60, 26)
        Me.nudFactorV7.TabIndex = 24
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(2, 71)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(132, 20)
        Me.Label51.TabIndex = 18
        Me.Label51.Text = "Disable alarm (V)"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(2, 39)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(129, 20)
        Me.Label52.TabIndex = 18
        Me.Label52.Text = "Enable alarm (V)"
        '
        'nudUmbralMinV7
        '
        Me.nudUmbralMinV7.DecimalPlaces = 2
        Me.nudUmbralMinV7.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMinV7.Location = New System.Drawing.Point(174, 68)
        Me.nudUmbralMinV7.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMinV7.Name = "nudUmbralMinV7"
        Me.nudUmbralMinV7.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMinV7.TabIndex = 20
        '
        'nudUmbralMaxV7
        '
        Me.nudUmbralMaxV7.DecimalPlaces = 2
        Me.nudUmbralMaxV7.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMaxV7.Location = New System.Drawing.Point(174, 36)
        Me.nudUmbralMaxV7.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMaxV7.Name = "nudUmbralMaxV7"
        Me.nudUmbralMaxV7.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMaxV7.TabIndex = 20
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(2, 103)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(173, 20)
        Me.Label111.TabIndex = 22
        Me.Label111.Text = "Setting: V7 x                 +"
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.nudOffsetV2)
        Me.GroupBox30.Controls.Add(Me.nudFactorV2)
        Me.GroupBox30.Controls.Add(Me.Label53)
        Me.GroupBox30.Controls.Add(Me.Label54)
        Me.GroupBox30.Controls.Add(Me.nudUmbralMinV2)
        Me.GroupBox30.Controls.Add(Me.nudUmbralMaxV2)
        Me.GroupBox30.Controls.Add(Me.Label101)
        Me.GroupBox30.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox30.Location = New System.Drawing.Point(270, 6)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox30.TabIndex = 21
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "Voltage V2"
        '
        'nudOffsetV2
        '
        Me.nudOffsetV2.DecimalPlaces = 2
        Me.nudOffsetV2.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudOffsetV2.Location = New System.Drawing.Point(174, 100)
        Me.nudOffsetV2.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudOffsetV2.Minimum = New Decimal(New Integer() {1569325055, 23283064, 0, -2147352576})
        Me.nudOffsetV2.Name = "nudOffsetV2"
        Me.nudOffsetV2.Size = New System.Drawing.Size(60, 26)
        Me.nudOffsetV2.TabIndex = 23
        '
        'nudFactorV2
        '
        Me.nudFactorV2.DecimalPlaces = 2
        Me.nudFactorV2.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFactorV2.Location = New System.Drawing.Point(99, 100)
        Me.nudFactorV2.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudFactorV2.Name = "nudFactorV2"
        Me.nudFactorV2.Size = New System.Drawing.Size(60, 26)
        Me.nudFactorV2.TabIndex = 24
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(2, 71)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(132, 20)
        Me.Label53.TabIndex = 18
        Me.Label53.Text = "Disable alarm (V)"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(2, 39)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(129, 20)
        Me.Label54.TabIndex = 18
        Me.Label54.Text = "Enable alarm (V)"
        '
        'nudUmbralMinV2
        '
        Me.nudUmbralMinV2.DecimalPlaces = 2
        Me.nudUmbralMinV2.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMinV2.Location = New System.Drawing.Point(174, 68)
        Me.nudUmbralMinV2.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMinV2.Name = "nudUmbralMinV2"
        Me.nudUmbralMinV2.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMinV2.TabIndex = 20
        '
        'nudUmbralMaxV2
        '
        Me.nudUmbralMaxV2.DecimalPlaces = 2
        Me.nudUmbralMaxV2.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMaxV2.Location = New System.Drawing.Point(174, 36)
        Me.nudUmbralMaxV2.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMaxV2.Name = "nudUmbralMaxV2"
        Me.nudUmbralMaxV2.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMaxV2.TabIndex = 20
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(2, 103)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(173, 20)
        Me.Label101.TabIndex = 22
        Me.Label101.Text = "Setting: V2 x                 +"
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.nudOffsetV3)
        Me.GroupBox31.Controls.Add(Me.nudFactorV3)
        Me.GroupBox31.Controls.Add(Me.Label55)
        Me.GroupBox31.Controls.Add(Me.Label56)
        Me.GroupBox31.Controls.Add(Me.nudUmbralMinV3)
        Me.GroupBox31.Controls.Add(Me.nudUmbralMaxV3)
        Me.GroupBox31.Controls.Add(Me.Label103)
        Me.GroupBox31.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox31.Location = New System.Drawing.Point(526, 6)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox31.TabIndex = 21
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "Voltage V3"
        '
        'nudOffsetV3
        '
        Me.nudOffsetV3.DecimalPlaces = 2
        Me.nudOffsetV3.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudOffsetV3.Location = New System.Drawing.Point(174, 100)
        Me.nudOffsetV3.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudOffsetV3.Minimum = New Decimal(New Integer() {1569325055, 23283064, 0, -2147352576})
        Me.nudOffsetV3.Name = "nudOffsetV3"
        Me.nudOffsetV3.Size = New System.Drawing.Size(60, 26)
        Me.nudOffsetV3.TabIndex = 23
        '
        'nudFactorV3
        '
        Me.nudFactorV3.DecimalPlaces = 2
        Me.nudFactorV3.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFactorV3.Location = New System.Drawing.Point(99, 100)
        Me.nudFactorV3.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudFactorV3.Name = "nudFactorV3"
        Me.nudFactorV3.Size = New System.Drawing.Size(60, 26)
        Me.nudFactorV3.TabIndex = 24
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(2, 71)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(132, 20)
        Me.Label55.TabIndex = 18
        Me.Label55.Text = "Disable alarm (V)"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(2, 39)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(129, 20)
        Me.Label56.TabIndex = 18
        Me.Label56.Text = "Enable alarm (V)"
        '
        'nudUmbralMinV3
        '
        Me.nudUmbralMinV3.DecimalPlaces = 2
        Me.nudUmbralMinV3.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMinV3.Location = New System.Drawing.Point(174, 68)
        Me.nudUmbralMinV3.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMinV3.Name = "nudUmbralMinV3"
        Me.nudUmbralMinV3.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMinV3.TabIndex = 20
        '
        'nudUmbralMaxV3
        '
        Me.nudUmbralMaxV3.DecimalPlaces = 2
        Me.nudUmbralMaxV3.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMaxV3.Location = New System.Drawing.Point(174, 36)
        Me.nudUmbralMaxV3.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMaxV3.Name = "nudUmbralMaxV3"
        Me.nudUmbralMaxV3.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMaxV3.TabIndex = 20
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(2, 103)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(173, 20)
        Me.Label103.TabIndex = 22
        Me.Label103.Text = "Setting: V3 x                 +"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(10, 59)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1040, 648)
        Me.TabControl1.TabIndex = 22
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.GroupBox6)
        Me.TabPage1.Controls.Add(Me.GroupBox41)
        Me.TabPage1.Controls.Add(Me.GroupBox37)
        Me.TabPage1.Controls.Add(Me.GroupBox33)
        Me.TabPage1.Controls.Add(Me.GroupBox40)
        Me.TabPage1.Controls.Add(Me.GroupBox36)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox39)
        Me.TabPage1.Controls.Add(Me.GroupBox35)
        Me.TabPage1.Controls.Add(Me.GroupBox38)
        Me.TabPage1.Controls.Add(Me.GroupBox7)
        Me.TabPage1.Controls.Add(Me.GroupBox34)
        Me.TabPage1.Controls.Add(Me.GroupBox5)
        Me.TabPage1.Controls.Add(Me.GroupBox32)
        Me.TabPage1.Controls.Add(Me.GroupBox8)
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1032, 615)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "  INPUTS  "
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox41
        '
        Me.GroupBox41.Controls.Add(Me.rbnCloseEntrada16)
        Me.GroupBox41.Controls.Add(Me.rbnOpenEntrada16)
        Me.GroupBox41.Controls.Add(Me.Label84)
        Me.GroupBox41.Controls.Add(Me.Label85)
        Me.GroupBox41.Controls.Add(Me.Label86)
        Me.GroupBox41.Controls.Add(Me.nudTempoEntrada16)
        Me.GroupBox41.Controls.Add(Me.nudRemaEntrada16)
        Me.GroupBox41.Controls.Add(Me.cmbTipoEntrada16)
        Me.GroupBox41.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox41.Location = New System.Drawing.Point(782, 459)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox41.TabIndex = 21
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Text = "Input 16"
        '
        'rbnCloseEntrada16
        '
        Me.rbnCloseEntrada16.AutoSize = True
        Me.rbnCloseEntrada16.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseEntrada16.Location = New System.Drawing.Point(136, 114)
        Me.rbnCloseEntrada16.Name = "rbnCloseEntrada16"
        Me.rbnCloseEntrada16.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseEntrada16.TabIndex = 21
        Me.rbnCloseEntrada16.Text = "N.C."
        Me.rbnCloseEntrada16.UseVisualStyleBackColor = True
        '
        'rbnOpenEntrada16
        '
        Me.rbnOpenEntrada16.AutoSize = True
        Me.rbnOpenEntrada16.Checked = True
        Me.rbnOpenEntrada16.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenEntrada16.Location = New System.Drawing.Point(43, 114)
        Me.rbnOpenEntrada16.Name = "rbnOpenEntrada16"
        Me.rbnOpenEntrada16.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenEntrada16.TabIndex = 21
        Me.rbnOpenEntrada16.TabStop = True
        Me.rbnOpenEntrada16.Text = "N.O."
        Me.rbnOpenEntrada16.UseVisualStyleBackColor = True
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(6, 56)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(72, 20)
        Me.Label84.TabIndex = 18
        Me.Label84.Text = "Timing (s)"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(6, 85)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(138, 20)
        Me.Label85.TabIndex = 18
        Me.Label85.Text = "Remanence (min)"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(6, 25)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(42, 20)
        Me.Label86.TabIndex = 18
        Me.Label86.Text = "Type"
        '
        'nudTempoEntrada16
        '
        Me.nudTempoEntrada16.DecimalPlaces = 1
        Me.nudTempoEntrada16.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTempoEntrada16.Location = New System.Drawing.Point(150, 53)
        Me.nudTempoEntrada16.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTempoEntrada16.Name = "nudTempoEntrada16"
        Me.nudTempoEntrada16.Size = New System.Drawing.Size(76, 26)
        Me.nudTempoEntrada16.TabIndex = 20
        '
        'nudRemaEntrada16
        '
        Me.nudRemaEntrada16.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudRemaEntrada16.Location = New System.Drawing.Point(150, 82)
        Me.nudRemaEntrada16.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.nudRemaEntrada16.Name = "nudRemaEntrada16"
        Me.nudRemaEntrada16.Size = New System.Drawing.Size(76, 26)
        Me.nudRemaEntrada16.TabIndex = 20
        '
        'cmbTipoEntrada16
        '
        Me.cmbTipoEntrada16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoEntrada16.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoEntrada16.FormattingEnabled = True
        Me.cmbTipoEntrada16.Items.AddRange(New Object() {"Disabled", "Monostable", "Bistable"})
        Me.cmbTipoEntrada16.Location = New System.Drawing.Point(104, 21)
        Me.cmbTipoEntrada16.Name = "cmbTipoEntrada16"
        Me.cmbTipoEntrada16.Size = New System.Drawing.Size(122, 28)
        Me.cmbTipoEntrada16.TabIndex = 19
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.rbnCloseEntrada12)
        Me.GroupBox37.Controls.Add(Me.rbnOpenEntrada12)
        Me.GroupBox37.Controls.Add(Me.Label72)
        Me.GroupBox37.Controls.Add(Me.Label73)
        Me.GroupBox37.Controls.Add(Me.Label74)
        Me.GroupBox37.Controls.Add(Me.nudTempoEntrada12)
        Me.GroupBox37.Controls.Add(Me.nudRemaEntrada12)
        Me.GroupBox37.Controls.Add(Me.cmbTipoEntrada12)
        Me.GroupBox37.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox37.Location = New System.Drawing.Point(782, 308)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox37.TabIndex = 21
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "Input 12"
        '
        'rbnCloseEntrada12
        '
        Me.rbnCloseEntrada12.AutoSize = True
        Me.rbnCloseEntrada12.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseEntrada12.Location = New System.Drawing.Point(136, 114)
        Me.rbnCloseEntrada12.Name = "rbnCloseEntrada12"
        Me.rbnCloseEntrada12.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseEntrada12.TabIndex = 21
        Me.rbnCloseEntrada12.Text = "N.C."
        Me.rbnCloseEntrada12.UseVisualStyleBackColor = True
        '
        'rbnOpenEntrada12
        '
        Me.rbnOpenEntrada12.AutoSize = True
        Me.rbnOpenEntrada12.Checked = True
        Me.rbnOpenEntrada12.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenEntrada12.Location = New System.Drawing.Point(43, 114)
        Me.rbnOpenEntrada12.Name = "rbnOpenEntrada12"
        Me.rbnOpenEntrada12.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenEntrada12.TabIndex = 21
        Me.rbnOpenEntrada12.TabStop = True
        Me.rbnOpenEntrada12.Text = "N.O."
        Me.rbnOpenEntrada12.UseVisualStyleBackColor = True
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(6, 56)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(72, 20)
        Me.Label72.TabIndex = 18
        Me.Label72.Text = "Timing (s)"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(6, 85)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(138, 20)
        Me.Label73.TabIndex = 18
        Me.Label73.Text = "Remanence (min)"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(6, 25)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(42, 20)
        Me.Label74.TabIndex = 18
        Me.Label74.Text = "Type"
        '
        'nudTempoEntrada12
        '
        Me.nudTempoEntrada12.DecimalPlaces = 1
        Me.nudTempoEntrada12.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTempoEntrada12.Location = New System.Drawing.Point(150, 53)
        Me.nudTempoEntrada12.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTempoEntrada12.Name = "nudTempoEntrada12"
        Me.nudTempoEntrada12.Size = New System.Drawing.Size(76, 26)
        Me.nudTempoEntrada12.TabIndex = 20
        '
        'nudRemaEntrada12
        '
        Me.nudRemaEntrada12.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudRemaEntrada12.Location = New System.Drawing.Point(150, 82)
        Me.nudRemaEntrada12.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.nudRemaEntrada12.Name = "nudRemaEntrada12"
        Me.nudRemaEntrada12.Size = New System.Drawing.Size(76, 26)
        Me.nudRemaEntrada12.TabIndex = 20
        '
        'cmbTipoEntrada12
        '
        Me.cmbTipoEntrada12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoEntrada12.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoEntrada12.FormattingEnabled = True
        Me.cmbTipoEntrada12.Items.AddRange(New Object() {"Disabled", "Monostable", "Bistable"})
        Me.cmbTipoEntrada12.Location = New System.Drawing.Point(104, 21)
        Me.cmbTipoEntrada12.Name = "cmbTipoEntrada12"
        Me.cmbTipoEntrada12.Size = New System.Drawing.Size(122, 28)
        Me.cmbTipoEntrada12.TabIndex = 19
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.rbnCloseEntrada8)
        Me.GroupBox33.Controls.Add(Me.rbnOpenEntrada8)
        Me.GroupBox33.Controls.Add(Me.Label60)
        Me.GroupBox33.Controls.Add(Me.Label61)
        Me.GroupBox33.Controls.Add(Me.Label62)
        Me.GroupBox33.Controls.Add(Me.nudTempoEntrada8)
        Me.GroupBox33.Controls.Add(Me.nudRemaEntrada8)
        Me.GroupBox33.Controls.Add(Me.cmbTipoEntrada8)
        Me.GroupBox33.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox33.Location = New System.Drawing.Point(782, 157)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox33.TabIndex = 21
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "Input 8"
        '
        'rbnCloseEntrada8
        '
        Me.rbnCloseEntrada8.AutoSize = True
    End Sub

#End Region

End Class
