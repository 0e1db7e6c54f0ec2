Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.TabPage3.Size = New System.Drawing.Size(1032, 615)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "  ANALOG INPUTS  "
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox45
        '
        Me.GroupBox45.Controls.Add(Me.nudOffsetV4)
        Me.GroupBox45.Controls.Add(Me.nudFactorV4)
        Me.GroupBox45.Controls.Add(Me.Label90)
        Me.GroupBox45.Controls.Add(Me.Label93)
        Me.GroupBox45.Controls.Add(Me.nudUmbralMinV4)
        Me.GroupBox45.Controls.Add(Me.nudUmbralMaxV4)
        Me.GroupBox45.Controls.Add(Me.Label105)
        Me.GroupBox45.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox45.Location = New System.Drawing.Point(782, 6)
        Me.GroupBox45.Name = "GroupBox45"
        Me.GroupBox45.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox45.TabIndex = 21
        Me.GroupBox45.TabStop = False
        Me.GroupBox45.Text = "Voltage V4"
        '
        'nudOffsetV4
        '
        Me.nudOffsetV4.DecimalPlaces = 2
        Me.nudOffsetV4.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudOffsetV4.Location = New System.Drawing.Point(174, 100)
        Me.nudOffsetV4.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudOffsetV4.Minimum = New Decimal(New Integer() {1569325055, 23283064, 0, -2147352576})
        Me.nudOffsetV4.Name = "nudOffsetV4"
        Me.nudOffsetV4.Size = New System.Drawing.Size(60, 26)
        Me.nudOffsetV4.TabIndex = 23
        '
        'nudFactorV4
        '
        Me.nudFactorV4.DecimalPlaces = 2
        Me.nudFactorV4.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFactorV4.Location = New System.Drawing.Point(99, 100)
        Me.nudFactorV4.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudFactorV4.Name = "nudFactorV4"
        Me.nudFactorV4.Size = New System.Drawing.Size(60, 26)
        Me.nudFactorV4.TabIndex = 24
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(2, 71)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(132, 20)
        Me.Label90.TabIndex = 18
        Me.Label90.Text = "Disable alarm (V)"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(2, 39)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(129, 20)
        Me.Label93.TabIndex = 18
        Me.Label93.Text = "Enable alarm (V)"
        '
        'nudUmbralMinV4
        '
        Me.nudUmbralMinV4.DecimalPlaces = 2
        Me.nudUmbralMinV4.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMinV4.Location = New System.Drawing.Point(174, 68)
        Me.nudUmbralMinV4.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMinV4.Name = "nudUmbralMinV4"
        Me.nudUmbralMinV4.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMinV4.TabIndex = 20
        '
        'nudUmbralMaxV4
        '
        Me.nudUmbralMaxV4.DecimalPlaces = 2
        Me.nudUmbralMaxV4.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMaxV4.Location = New System.Drawing.Point(174, 36)
        Me.nudUmbralMaxV4.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMaxV4.Name = "nudUmbralMaxV4"
        Me.nudUmbralMaxV4.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMaxV4.TabIndex = 20
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(2, 103)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(173, 20)
        Me.Label105.TabIndex = 22
        Me.Label105.Text = "Setting: V4 x                 +"
        '
        'GroupBox49
        '
        Me.GroupBox49.Controls.Add(Me.nudOffsetI3)
        Me.GroupBox49.Controls.Add(Me.nudFactorI3)
        Me.GroupBox49.Controls.Add(Me.Label96)
        Me.GroupBox49.Controls.Add(Me.Label97)
        Me.GroupBox49.Controls.Add(Me.nudUmbralMinI3)
        Me.GroupBox49.Controls.Add(Me.nudUmbralMaxI3)
        Me.GroupBox49.Controls.Add(Me.Label119)
        Me.GroupBox49.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox49.Location = New System.Drawing.Point(526, 308)
        Me.GroupBox49.Name = "GroupBox49"
        Me.GroupBox49.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox49.TabIndex = 21
        Me.GroupBox49.TabStop = False
        Me.GroupBox49.Text = "Current I3"
        '
        'nudOffsetI3
        '
        Me.nudOffsetI3.DecimalPlaces = 2
        Me.nudOffsetI3.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudOffsetI3.Location = New System.Drawing.Point(174, 100)
        Me.nudOffsetI3.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudOffsetI3.Minimum = New Decimal(New Integer() {1569325055, 23283064, 0, -2147352576})
        Me.nudOffsetI3.Name = "nudOffsetI3"
        Me.nudOffsetI3.Size = New System.Drawing.Size(60, 26)
        Me.nudOffsetI3.TabIndex = 23
        '
        'nudFactorI3
        '
        Me.nudFactorI3.DecimalPlaces = 2
        Me.nudFactorI3.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFactorI3.Location = New System.Drawing.Point(99, 100)
        Me.nudFactorI3.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudFactorI3.Name = "nudFactorI3"
        Me.nudFactorI3.Size = New System.Drawing.Size(60, 26)
        Me.nudFactorI3.TabIndex = 24
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(2, 71)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(132, 20)
        Me.Label96.TabIndex = 18
        Me.Label96.Text = "Disable alarm (A)"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(2, 39)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(129, 20)
        Me.Label97.TabIndex = 18
        Me.Label97.Text = "Enable alarm (A)"
        '
        'nudUmbralMinI3
        '
        Me.nudUmbralMinI3.DecimalPlaces = 2
        Me.nudUmbralMinI3.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMinI3.Location = New System.Drawing.Point(174, 68)
        Me.nudUmbralMinI3.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMinI3.Name = "nudUmbralMinI3"
        Me.nudUmbralMinI3.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMinI3.TabIndex = 20
        '
        'nudUmbralMaxI3
        '
        Me.nudUmbralMaxI3.DecimalPlaces = 2
        Me.nudUmbralMaxI3.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMaxI3.Location = New System.Drawing.Point(174, 36)
        Me.nudUmbralMaxI3.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMaxI3.Name = "nudUmbralMaxI3"
        Me.nudUmbralMaxI3.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMaxI3.TabIndex = 20
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(2, 103)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(175, 20)
        Me.Label119.TabIndex = 22
        Me.Label119.Text = "Setting: I3 x                   +"
        '
        'GroupBox48
        '
        Me.GroupBox48.Controls.Add(Me.nudOffsetI2)
        Me.GroupBox48.Controls.Add(Me.nudFactorI2)
        Me.GroupBox48.Controls.Add(Me.Label94)
        Me.GroupBox48.Controls.Add(Me.Label95)
        Me.GroupBox48.Controls.Add(Me.nudUmbralMinI2)
        Me.GroupBox48.Controls.Add(Me.nudUmbralMaxI2)
        Me.GroupBox48.Controls.Add(Me.Label117)
        Me.GroupBox48.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox48.Location = New System.Drawing.Point(270, 308)
        Me.GroupBox48.Name = "GroupBox48"
        Me.GroupBox48.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox48.TabIndex = 21
        Me.GroupBox48.TabStop = False
        Me.GroupBox48.Text = "Current I2"
        '
        'nudOffsetI2
        '
        Me.nudOffsetI2.DecimalPlaces = 2
        Me.nudOffsetI2.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudOffsetI2.Location = New System.Drawing.Point(174, 100)
        Me.nudOffsetI2.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudOffsetI2.Minimum = New Decimal(New Integer() {1569325055, 23283064, 0, -2147352576})
        Me.nudOffsetI2.Name = "nudOffsetI2"
        Me.nudOffsetI2.Size = New System.Drawing.Size(60, 26)
        Me.nudOffsetI2.TabIndex = 23
        '
        'nudFactorI2
        '
        Me.nudFactorI2.DecimalPlaces = 2
        Me.nudFactorI2.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFactorI2.Location = New System.Drawing.Point(99, 100)
        Me.nudFactorI2.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudFactorI2.Name = "nudFactorI2"
        Me.nudFactorI2.Size = New System.Drawing.Size(60, 26)
        Me.nudFactorI2.TabIndex = 24
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(2, 71)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(132, 20)
        Me.Label94.TabIndex = 18
        Me.Label94.Text = "Disable alarm (A)"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(2, 39)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(129, 20)
        Me.Label95.TabIndex = 18
        Me.Label95.Text = "Enable alarm (A)"
        '
        'nudUmbralMinI2
        '
        Me.nudUmbralMinI2.DecimalPlaces = 2
        Me.nudUmbralMinI2.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMinI2.Location = New System.Drawing.Point(174, 68)
        Me.nudUmbralMinI2.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMinI2.Name = "nudUmbralMinI2"
        Me.nudUmbralMinI2.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMinI2.TabIndex = 20
        '
        'nudUmbralMaxI2
        '
        Me.nudUmbralMaxI2.DecimalPlaces = 2
        Me.nudUmbralMaxI2.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMaxI2.Location = New System.Drawing.Point(174, 36)
        Me.nudUmbralMaxI2.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMaxI2.Name = "nudUmbralMaxI2"
        Me.nudUmbralMaxI2.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMaxI2.TabIndex = 20
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(2, 103)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(175, 20)
        Me.Label117.TabIndex = 22
        Me.Label117.Text = "Setting: I2 x                   +"
        '
        'btnLeer
        '
        Me.btnLeer.Location = New System.Drawing.Point(909, 717)
        Me.btnLeer.Name = "btnLeer"
        Me.btnLeer.Size = New System.Drawing.Size(137, 41)
        Me.btnLeer.TabIndex = 23
        Me.btnLeer.Text = "Read Device"
        Me.btnLeer.UseVisualStyleBackColor = True
        '
        'btnEscribir
        '
        Me.btnEscribir.Location = New System.Drawing.Point(766, 717)
        Me.btnEscribir.Name = "btnEscribir"
        Me.btnEscribir.Size = New System.Drawing.Size(137, 41)
        Me.btnEscribir.TabIndex = 23
        Me.btnEscribir.Text = "Write Device"
        Me.btnEscribir.UseVisualStyleBackColor = True
        '
        'cmbPuertosCom
        '
        Me.cmbPuertosCom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPuertosCom.FormattingEnabled = True
        Me.cmbPuertosCom.Location = New System.Drawing.Point(109, 723)
        Me.cmbPuertosCom.Name = "cmbPuertosCom"
        Me.cmbPuertosCom.Size = New System.Drawing.Size(170, 28)
        Me.cmbPuertosCom.TabIndex = 24
        '
        'lnkPuertos
        '
        Me.lnkPuertos.AutoSize = True
        Me.lnkPuertos.Location = New System.Drawing.Point(12, 727)
        Me.lnkPuertos.Name = "lnkPuertos"
        Me.lnkPuertos.Size = New System.Drawing.Size(91, 20)
        Me.lnkPuertos.TabIndex = 25
        Me.lnkPuertos.TabStop = True
        Me.lnkPuertos.Text = "Serial COM"
        '
        'pbarEstado
        '
        Me.pbarEstado.Location = New System.Drawing.Point(294, 723)
        Me.pbarEstado.Name = "pbarEstado"
        Me.pbarEstado.Size = New System.Drawing.Size(457, 29)
        Me.pbarEstado.TabIndex = 26
        Me.pbarEstado.Visible = False
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(1061, 779)
        Me.Controls.Add(Me.pbarEstado)
        Me.Controls.Add(Me.lnkPuertos)
        Me.Controls.Add(Me.cmbPuertosCom)
        Me.Controls.Add(Me.btnEscribir)
        Me.Controls.Add(Me.btnLeer)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel32)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "OFFSHORE"
        Me.Panel32.ResumeLayout(False)
        CType(Me.picLogoTelsaRex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRemaEntrada1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.nudTempoEntrada1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.nudTiempoSalida1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.nudOffsetV5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFactorV5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMinV5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMaxV5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.nudTempoEntrada4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRemaEntrada4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.nudTempoEntrada6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRemaEntrada6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.nudTempoEntrada2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRemaEntrada2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.nudTempoEntrada5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRemaEntrada5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.nudTempoEntrada3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRemaEntrada3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.nudTiempoSalida4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.nudTiempoSalida7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.nudTiempoSalida10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.nudTiempoSalida3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.nudTiempoSalida6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        CType(Me.nudTiempoSalida2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.nudTiempoSalida5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        CType(Me.nudTiempoSalida8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        CType(Me.nudTiempoSalida15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        CType(Me.nudTiempoSalida9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        CType(Me.nudTiempoSalida16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        CType(Me.nudOffsetV1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFactorV1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMinV1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMaxV1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        CType(Me.nudOffsetV8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFactorV8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMinV8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMaxV8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        CType(Me.nudOffsetI6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFactorI6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMinI6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMaxI6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        CType(Me.nudOffsetVbat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFactorVbat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMinVbat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMaxVBat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        CType(Me.nudOffsetI5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFactorI5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMinI5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMaxI5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        CType(Me.nudOffsetV6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFactorV6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMinV6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMaxV6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        CType(Me.nudOffsetI1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFactorI1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMinI1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMaxI1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        CType(Me.nudOffsetI7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFactorI7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMinI7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMaxI7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        CType(Me.nudOffsetI8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFactorI8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMinI8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMaxI8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        CType(Me.nudOffsetV7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFactorV7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMinV7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMaxV7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        CType(Me.nudOffsetV2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFactorV2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMinV2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMaxV2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        CType(Me.nudOffsetV3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFactorV3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMinV3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMaxV3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox41.ResumeLayout(False)
        Me.GroupBox41.PerformLayout()
        CType(Me.nudTempoEntrada16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRemaEntrada16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox37.ResumeLayout(False)
        Me.GroupBox37.PerformLayout()
        CType(Me.nudTempoEntrada12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRemaEntrada12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        CType(Me.nudTempoEntrada8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRemaEntrada8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox40.ResumeLayout(False)
        Me.GroupBox40.PerformLayout()
        CType(Me.nudTempoEntrada13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRemaEntrada13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox36.PerformLayout()
        CType(Me.nudTempoEntrada9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRemaEntrada9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox39.ResumeLayout(False)
        Me.GroupBox39.PerformLayout()
        CType(Me.nudTempoEntrada14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRemaEntrada14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        CType(Me.nudTempoEntrada10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRemaEntrada10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox38.ResumeLayout(False)
        Me.GroupBox38.PerformLayout()
        CType(Me.nudTempoEntrada15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRemaEntrada15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        CType(Me.nudTempoEntrada11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRemaEntrada11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        CType(Me.nudTempoEntrada7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRemaEntrada7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox47.ResumeLayout(False)
        Me.GroupBox47.PerformLayout()
        CType(Me.nudTiempoSalida17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox43.ResumeLayout(False)
        Me.GroupBox43.PerformLayout()
        CType(Me.nudTiempoSalida11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox46.ResumeLayout(False)
        Me.GroupBox46.PerformLayout()
        CType(Me.nudTiempoSalida13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox44.ResumeLayout(False)
        Me.GroupBox44.PerformLayout()
        CType(Me.nudTiempoSalida14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox42.ResumeLayout(False)
        Me.GroupBox42.PerformLayout()
        CType(Me.nudTiempoSalida12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox45.ResumeLayout(False)
        Me.GroupBox45.PerformLayout()
        CType(Me.nudOffsetV4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFactorV4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMinV4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMaxV4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox49.ResumeLayout(False)
        Me.GroupBox49.PerformLayout()
        CType(Me.nudOffsetI3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFactorI3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMinI3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMaxI3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox48.ResumeLayout(False)
        Me.GroupBox48.PerformLayout()
        CType(Me.nudOffsetI2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFactorI2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMinI2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMaxI2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
