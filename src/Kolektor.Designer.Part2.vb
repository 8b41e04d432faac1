Partial Public Class Kolektor
	Inherits System.Windows.Forms.Form
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Kolektor))
		Label2_7.Name = "Label2_7"
		Label2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label2_7.Size = New System.Drawing.Size(33, 17)
		Label2_7.TabIndex = 108
		Label2_7.Text = "m"
		Label2_6.BackColor = System.Drawing.SystemColors.Control
		Label2_6.Cursor = System.Windows.Forms.Cursors.Default
		Label2_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Label2_6.ForeColor = System.Drawing.SystemColors.ControlText
		Label2_6.Location = New System.Drawing.Point(345, 128)
		Label2_6.Name = "Label2_6"
		Label2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label2_6.Size = New System.Drawing.Size(33, 17)
		Label2_6.TabIndex = 107
		Label2_6.Text = "m"
		Label56.BackColor = System.Drawing.SystemColors.Control
		Label56.Cursor = System.Windows.Forms.Cursors.Default
		Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Label56.ForeColor = System.Drawing.SystemColors.ControlText
		Label56.Location = New System.Drawing.Point(275, 224)
		Label56.Name = "Label56"
		Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label56.Size = New System.Drawing.Size(17, 17)
		Label56.TabIndex = 105
		Label56.Text = "x"
		Label42.BackColor = System.Drawing.SystemColors.Control
		Label42.Cursor = System.Windows.Forms.Cursors.Default
		Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Label42.ForeColor = System.Drawing.SystemColors.ControlText
		Label42.Location = New System.Drawing.Point(262, 96)
		Label42.Name = "Label42"
		Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label42.Size = New System.Drawing.Size(25, 17)
		Label42.TabIndex = 105
		Label42.Text = "Ag"
		Label3_11.BackColor = System.Drawing.SystemColors.Control
		Label3_11.Cursor = System.Windows.Forms.Cursors.Default
		Label3_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Label3_11.ForeColor = System.Drawing.SystemColors.ControlText
		Label3_11.Location = New System.Drawing.Point(264, 192)
		Label3_11.Name = "Label3_11"
		Label3_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label3_11.Size = New System.Drawing.Size(25, 17)
		Label3_11.TabIndex = 105
		Label3_11.Text = "Aa"
		Label3_7.BackColor = System.Drawing.SystemColors.Control
		Label3_7.Cursor = System.Windows.Forms.Cursors.Default
		Label3_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Label3_7.ForeColor = System.Drawing.SystemColors.ControlText
		Label3_7.Location = New System.Drawing.Point(264, 160)
		Label3_7.Name = "Label3_7"
		Label3_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label3_7.Size = New System.Drawing.Size(25, 17)
		Label3_7.TabIndex = 101
		Label3_7.Text = "Ha"
		Label3_6.BackColor = System.Drawing.SystemColors.Control
		Label3_6.Cursor = System.Windows.Forms.Cursors.Default
		Label3_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Label3_6.ForeColor = System.Drawing.SystemColors.ControlText
		Label3_6.Location = New System.Drawing.Point(265, 128)
		Label3_6.Name = "Label3_6"
		Label3_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label3_6.Size = New System.Drawing.Size(25, 17)
		Label3_6.TabIndex = 100
		Label3_6.Text = "La"
		Label54.BackColor = System.Drawing.SystemColors.Control
		Label54.Cursor = System.Windows.Forms.Cursors.Default
		Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Label54.ForeColor = System.Drawing.SystemColors.ControlText
		Label54.Location = New System.Drawing.Point(24, 224)
		Label54.Name = "Label54"
		Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label54.Size = New System.Drawing.Size(200, 17)
		Label54.TabIndex = 98
		Label54.Text = "Envelope dimensions"
		Label41.BackColor = System.Drawing.SystemColors.Control
		Label41.Cursor = System.Windows.Forms.Cursors.Default
		Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Label41.ForeColor = System.Drawing.SystemColors.ControlText
		Label41.Location = New System.Drawing.Point(23, 96)
		Label41.Name = "Label41"
		Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label41.Size = New System.Drawing.Size(208, 17)
		Label41.TabIndex = 98
		Label41.Text = "Gross area"
		Label1_13.BackColor = System.Drawing.SystemColors.Control
		Label1_13.Cursor = System.Windows.Forms.Cursors.Default
		Label1_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Label1_13.ForeColor = System.Drawing.SystemColors.ControlText
		Label1_13.Location = New System.Drawing.Point(24, 192)
		Label1_13.Name = "Label1_13"
		Label1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label1_13.Size = New System.Drawing.Size(208, 17)
		Label1_13.TabIndex = 98
		Label1_13.Text = "Aperture area"
		Label1_2.BackColor = System.Drawing.SystemColors.Control
		Label1_2.Cursor = System.Windows.Forms.Cursors.Default
		Label1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Label1_2.Location = New System.Drawing.Point(24, 160)
		Label1_2.Name = "Label1_2"
		Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label1_2.Size = New System.Drawing.Size(208, 17)
		Label1_2.TabIndex = 95
		Label1_2.Text = "Aperture width"
		Label1_3.BackColor = System.Drawing.SystemColors.Control
		Label1_3.Cursor = System.Windows.Forms.Cursors.Default
		Label1_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Label1_3.Location = New System.Drawing.Point(25, 128)
		Label1_3.Name = "Label1_3"
		Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label1_3.Size = New System.Drawing.Size(208, 17)
		Label1_3.TabIndex = 62
		Label1_3.Text = "Aperture height"
		Frame1.BackColor = System.Drawing.SystemColors.Control
		Frame1.Controls.Add(Txtfi)
		Frame1.Controls.Add(TxtG)
		Frame1.Controls.Add(TxtEstrechy)
		Frame1.Controls.Add(TxtBeta)
		Frame1.Controls.Add(Txtw)
		Frame1.Controls.Add(TxtTa)
		Frame1.Controls.Add(Txtmalem)
		Frame1.Controls.Add(TxtTin)
		Frame1.Controls.Add(Label1_46)
		Frame1.Controls.Add(Label2_62)
		Frame1.Controls.Add(Label1_7)
		Frame1.Controls.Add(Label1_6)
		Frame1.Controls.Add(Label1_5)
		Frame1.Controls.Add(Label1_4)
		Frame1.Controls.Add(Label3_5)
		Frame1.Controls.Add(Label3_4)
		Frame1.Controls.Add(Label3_3)
		Frame1.Controls.Add(Label3_2)
		Frame1.Controls.Add(Label3_1)
		Frame1.Controls.Add(Label2_5)
		Frame1.Controls.Add(Label2_4)
		Frame1.Controls.Add(Label2_3)
		Frame1.Controls.Add(Label57)
		Frame1.Controls.Add(Label2_2)
		Frame1.Controls.Add(Label2_1)
		Frame1.Controls.Add(Label25)
		Frame1.Controls.Add(Label3_0)
		Frame1.Controls.Add(Label1_1)
		Frame1.Controls.Add(Label2_0)
		Frame1.Controls.Add(Label1_0)
		Frame1.Controls.Add(Label9_0)
		Frame1.Controls.Add(Label3_83)
		Frame1.Controls.Add(Label3_82)
		Frame1.Controls.Add(Label8)
		Frame1.Controls.Add(Label13)
		Frame1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Frame1.Location = New System.Drawing.Point(8, 16)
		Frame1.Name = "Frame1"
		Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Frame1.Size = New System.Drawing.Size(401, 289)
		Frame1.TabIndex = 57
		Frame1.TabStop = False
		Frame1.Text = "Operation and climatic conditions"
		Txtfi.AcceptsReturn = True
		Txtfi.BackColor = System.Drawing.SystemColors.Window
		Txtfi.Cursor = System.Windows.Forms.Cursors.IBeam
		Txtfi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Txtfi.ForeColor = System.Drawing.SystemColors.WindowText
		Txtfi.Location = New System.Drawing.Point(296, 160)
		Txtfi.MaxLength = 0
		Txtfi.Name = "Txtfi"
		Txtfi.RightToLeft = System.Windows.Forms.RightToLeft.No
		Txtfi.Size = New System.Drawing.Size(41, 20)
		Txtfi.TabIndex = 5
		Txtfi.Text = "50"
		TxtG.AcceptsReturn = True
		TxtG.BackColor = System.Drawing.SystemColors.Window
		TxtG.Cursor = System.Windows.Forms.Cursors.IBeam
		TxtG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		TxtG.ForeColor = System.Drawing.SystemColors.WindowText
		TxtG.Location = New System.Drawing.Point(296, 96)
		TxtG.MaxLength = 0
		TxtG.Name = "TxtG"
		TxtG.RightToLeft = System.Windows.Forms.RightToLeft.No
		TxtG.Size = New System.Drawing.Size(41, 20)
		TxtG.TabIndex = 3
		TxtG.Text = "800"
		TxtEstrechy.AcceptsReturn = True
		TxtEstrechy.BackColor = System.Drawing.SystemColors.Window
		TxtEstrechy.Cursor = System.Windows.Forms.Cursors.IBeam
		TxtEstrechy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		TxtEstrechy.ForeColor = System.Drawing.SystemColors.WindowText
		TxtEstrechy.Location = New System.Drawing.Point(296, 256)
		TxtEstrechy.MaxLength = 0
		TxtEstrechy.Name = "TxtEstrechy"
		TxtEstrechy.RightToLeft = System.Windows.Forms.RightToLeft.No
		TxtEstrechy.Size = New System.Drawing.Size(41, 20)
		TxtEstrechy.TabIndex = 8
		TxtEstrechy.Text = "0.8"
		TxtBeta.AcceptsReturn = True
		TxtBeta.BackColor = System.Drawing.SystemColors.Window
		TxtBeta.Cursor = System.Windows.Forms.Cursors.IBeam
		TxtBeta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		TxtBeta.ForeColor = System.Drawing.SystemColors.WindowText
		TxtBeta.Location = New System.Drawing.Point(296, 224)
		TxtBeta.MaxLength = 0
		TxtBeta.Name = "TxtBeta"
		TxtBeta.RightToLeft = System.Windows.Forms.RightToLeft.No
		TxtBeta.Size = New System.Drawing.Size(41, 20)
		TxtBeta.TabIndex = 7
		TxtBeta.Text = "45"
		Txtw.AcceptsReturn = True
		Txtw.BackColor = System.Drawing.SystemColors.Window
		Txtw.Cursor = System.Windows.Forms.Cursors.IBeam
		Txtw.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Txtw.ForeColor = System.Drawing.SystemColors.WindowText
		Txtw.Location = New System.Drawing.Point(296, 192)
		Txtw.MaxLength = 0
		Txtw.Name = "Txtw"
		Txtw.RightToLeft = System.Windows.Forms.RightToLeft.No
		Txtw.Size = New System.Drawing.Size(41, 20)
		Txtw.TabIndex = 6
		Txtw.Text = "4"
		TxtTa.AcceptsReturn = True
		TxtTa.BackColor = System.Drawing.SystemColors.Window
		TxtTa.Cursor = System.Windows.Forms.Cursors.IBeam
		TxtTa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		TxtTa.ForeColor = System.Drawing.SystemColors.WindowText
		TxtTa.Location = New System.Drawing.Point(296, 128)
		TxtTa.MaxLength = 0
		TxtTa.Name = "TxtTa"
		TxtTa.RightToLeft = System.Windows.Forms.RightToLeft.No
		TxtTa.Size = New System.Drawing.Size(41, 20)
		TxtTa.TabIndex = 4
		TxtTa.Text = "20"
		Txtmalem.AcceptsReturn = True
		Txtmalem.BackColor = System.Drawing.SystemColors.Window
		Txtmalem.Cursor = System.Windows.Forms.Cursors.IBeam
		Txtmalem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Txtmalem.ForeColor = System.Drawing.SystemColors.WindowText
		Txtmalem.Location = New System.Drawing.Point(296, 64)
		Txtmalem.MaxLength = 0
		Txtmalem.Name = "Txtmalem"
		Txtmalem.RightToLeft = System.Windows.Forms.RightToLeft.No
		Txtmalem.Size = New System.Drawing.Size(41, 20)
		Txtmalem.TabIndex = 2
		Txtmalem.Text = "0.02"
		TxtTin.AcceptsReturn = True
		TxtTin.BackColor = System.Drawing.SystemColors.Window
		TxtTin.Cursor = System.Windows.Forms.Cursors.IBeam
		TxtTin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		TxtTin.ForeColor = System.Drawing.SystemColors.WindowText
		TxtTin.Location = New System.Drawing.Point(296, 32)
		TxtTin.MaxLength = 0
		TxtTin.Name = "TxtTin"
		TxtTin.RightToLeft = System.Windows.Forms.RightToLeft.No
		TxtTin.Size = New System.Drawing.Size(41, 20)
		TxtTin.TabIndex = 1
		TxtTin.Text = "50"
		Label1_46.BackColor = System.Drawing.SystemColors.Control
		Label1_46.Cursor = System.Windows.Forms.Cursors.Default
		Label1_46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Label1_46.ForeColor = System.Drawing.SystemColors.ControlText
		Label1_46.Location = New System.Drawing.Point(24, 160)
		Label1_46.Name = "Label1_46"
		Label1_46.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label1_46.Size = New System.Drawing.Size(200, 17)
		Label1_46.TabIndex = 264
		Label1_46.Text = "Ambient relative humidity"
		Label2_62.BackColor = System.Drawing.SystemColors.Control
		Label2_62.Cursor = System.Windows.Forms.Cursors.Default
		Label2_62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Label2_62.ForeColor = System.Drawing.SystemColors.ControlText
		Label2_62.Location = New System.Drawing.Point(344, 160)
		Label2_62.Name = "Label2_62"
		Label2_62.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label2_62.Size = New System.Drawing.Size(17, 17)
		Label2_62.TabIndex = 263
		Label2_62.Text = "%"
		Label1_7.BackColor = System.Drawing.SystemColors.Control
		Label1_7.Cursor = System.Windows.Forms.Cursors.Default
		Label1_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Label1_7.ForeColor = System.Drawing.SystemColors.ControlText
		Label1_7.Location = New System.Drawing.Point(24, 224)
		Label1_7.Name = "Label1_7"
		Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label1_7.Size = New System.Drawing.Size(169, 17)
		Label1_7.TabIndex = 93
		Label1_7.Text = "Collector slope"
		Label1_6.BackColor = System.Drawing.SystemColors.Control
		Label1_6.Cursor = System.Windows.Forms.Cursors.Default
		Label1_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Label1_6.ForeColor = System.Drawing.SystemColors.ControlText
		Label1_6.Location = New System.Drawing.Point(24, 192)
		Label1_6.Name = "Label1_6"
		Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label1_6.Size = New System.Drawing.Size(184, 17)
		Label1_6.TabIndex = 92
		Label1_6.Text = "Wind velocity"
		Label1_5.BackColor = System.Drawing.SystemColors.Control
		Label1_5.Cursor = System.Windows.Forms.Cursors.Default
		Label1_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Label1_5.ForeColor = System.Drawing.SystemColors.ControlText
		Label1_5.Location = New System.Drawing.Point(24, 128)
		Label1_5.Name = "Label1_5"
		Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label1_5.Size = New System.Drawing.Size(169, 17)
		Label1_5.TabIndex = 91
		Label1_5.Text = "Ambient temperature"
		Label1_4.BackColor = System.Drawing.SystemColors.Control
		Label1_4.Cursor = System.Windows.Forms.Cursors.Default
		Label1_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Label1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Label1_4.Location = New System.Drawing.Point(24, 96)
		Label1_4.Name = "Label1_4"
		Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label1_4.Size = New System.Drawing.Size(169, 17)
		Label1_4.TabIndex = 90
		Label1_4.Text = "Global solar irradiation"
		Label3_5.BackColor = System.Drawing.SystemColors.Control
		Label3_5.Cursor = System.Windows.Forms.Cursors.Default
		Label3_5.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
		Label3_5.ForeColor = System.Drawing.SystemColors.ControlText
		Label3_5.Location = New System.Drawing.Point(256, 224)
		Label3_5.Name = "Label3_5"
		Label3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label3_5.Size = New System.Drawing.Size(25, 17)
		Label3_5.TabIndex = 89
		Label3_5.Text = "b"
		Label3_4.BackColor = System.Drawing.SystemColors.Control
		Label3_4.Cursor = System.Windows.Forms.Cursors.Default
		Label3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Label3_4.ForeColor = System.Drawing.SystemColors.ControlText
		Label3_4.Location = New System.Drawing.Point(256, 192)
		Label3_4.Name = "Label3_4"
		Label3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label3_4.Size = New System.Drawing.Size(25, 17)
		Label3_4.TabIndex = 88
		Label3_4.Text = "w"
		Label3_3.BackColor = System.Drawing.SystemColors.Control
		Label3_3.Cursor = System.Windows.Forms.Cursors.Default
		Label3_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Label3_3.ForeColor = System.Drawing.SystemColors.ControlText
		Label3_3.Location = New System.Drawing.Point(256, 128)
		Label3_3.Name = "Label3_3"
		Label3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label3_3.Size = New System.Drawing.Size(25, 17)
		Label3_3.TabIndex = 87
		Label3_3.Text = "ta"
		Label3_2.BackColor = System.Drawing.SystemColors.Control
		Label3_2.Cursor = System.Windows.Forms.Cursors.Default
		Label3_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Label3_2.ForeColor = System.Drawing.SystemColors.ControlText
		Label3_2.Location = New System.Drawing.Point(256, 64)
		Label3_2.Name = "Label3_2"
		Label3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label3_2.Size = New System.Drawing.Size(25, 17)
		Label3_2.TabIndex = 86
		Label3_2.Text = "m'"
		Label3_1.BackColor = System.Drawing.SystemColors.Control
		Label3_1.Cursor = System.Windows.Forms.Cursors.Default
		Label3_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Label3_1.ForeColor = System.Drawing.SystemColors.ControlText
		Label3_1.Location = New System.Drawing.Point(256, 96)
		Label3_1.Name = "Label3_1"
		Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label3_1.Size = New System.Drawing.Size(25, 17)
		Label3_1.TabIndex = 85
		Label3_1.Text = "G"
		Label2_5.BackColor = System.Drawing.SystemColors.Control
		Label2_5.Cursor = System.Windows.Forms.Cursors.Default
		Label2_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Label2_5.ForeColor = System.Drawing.SystemColors.ControlText
		Label2_5.Location = New System.Drawing.Point(344, 64)
		Label2_5.Name = "Label2_5"
		Label2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label2_5.Size = New System.Drawing.Size(49, 17)
		Label2_5.TabIndex = 84
		Label2_5.Text = "kg/s/m2"
		Label2_4.BackColor = System.Drawing.SystemColors.Control
		Label2_4.Cursor = System.Windows.Forms.Cursors.Default
		Label2_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Label2_4.ForeColor = System.Drawing.SystemColors.ControlText
		Label2_4.Location = New System.Drawing.Point(344, 96)
		Label2_4.Name = "Label2_4"
		Label2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label2_4.Size = New System.Drawing.Size(40, 17)
		Label2_4.TabIndex = 83
		Label2_4.Text = "W/m2"
		Label2_3.BackColor = System.Drawing.SystemColors.Control
		Label2_3.Cursor = System.Windows.Forms.Cursors.Default
		Label2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Label2_3.ForeColor = System.Drawing.SystemColors.ControlText
		Label2_3.Location = New System.Drawing.Point(344, 192)
		Label2_3.Name = "Label2_3"
		Label2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label2_3.Size = New System.Drawing.Size(33, 17)
		Label2_3.TabIndex = 82
		Label2_3.Text = "m/s"
		Label57.BackColor = System.Drawing.SystemColors.Control
		Label57.Cursor = System.Windows.Forms.Cursors.Default
		Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Label57.ForeColor = System.Drawing.SystemColors.ControlText
		Label57.Location = New System.Drawing.Point(265, 163)
		Label57.Name = "Label57"
		Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label57.Size = New System.Drawing.Size(22, 17)
		Label57.TabIndex = 100
		Label57.Text = "a"
		Label2_2.BackColor = System.Drawing.SystemColors.Control
		Label2_2.Cursor = System.Windows.Forms.Cursors.Default
		Label2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Label2_2.ForeColor = System.Drawing.SystemColors.ControlText
		Label2_2.Location = New System.Drawing.Point(344, 224)
		Label2_2.Name = "Label2_2"
		Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label2_2.Size = New System.Drawing.Size(33, 17)
		Label2_2.TabIndex = 81
		Label2_2.Text = "deg"
		Label2_1.BackColor = System.Drawing.SystemColors.Control
		Label2_1.Cursor = System.Windows.Forms.Cursors.Default
		Label2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
		Label2_1.Location = New System.Drawing.Point(344, 128)
		Label2_1.Name = "Label2_1"
		Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label2_1.Size = New System.Drawing.Size(33, 17)
		Label2_1.TabIndex = 80
		Label2_1.Text = "°C"
		Label25.BackColor = System.Drawing.SystemColors.Control
		Label25.Cursor = System.Windows.Forms.Cursors.Default
		Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Label25.ForeColor = System.Drawing.SystemColors.ControlText
		Label25.Location = New System.Drawing.Point(344, 256)
		Label25.Name = "Label25"
		Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label25.Size = New System.Drawing.Size(41, 17)
		Label25.TabIndex = 63
		Label25.Text = "-"
		Label3_0.BackColor = System.Drawing.SystemColors.Control
		Label3_0.Cursor = System.Windows.Forms.Cursors.Default
		Label3_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Label3_0.ForeColor = System.Drawing.SystemColors.ControlText
		Label3_0.Location = New System.Drawing.Point(256, 32)
		Label3_0.Name = "Label3_0"
		Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label3_0.Size = New System.Drawing.Size(25, 17)
		Label3_0.TabIndex = 61
		Label3_0.Text = "tin"
		Label1_1.BackColor = System.Drawing.SystemColors.Control
		Label1_1.Cursor = System.Windows.Forms.Cursors.Default
		Label1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Label1_1.Location = New System.Drawing.Point(24, 64)
		Label1_1.Name = "Label1_1"
		Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label1_1.Size = New System.Drawing.Size(200, 17)
		Label1_1.TabIndex = 60
		Label1_1.Text = "Specific fluid mass flow rate"
		Label2_0.BackColor = System.Drawing.SystemColors.Control
		Label2_0.Cursor = System.Windows.Forms.Cursors.Default
		Label2_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Label2_0.ForeColor = System.Drawing.SystemColors.ControlText
		Label2_0.Location = New System.Drawing.Point(344, 32)
		Label2_0.Name = "Label2_0"
		Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label2_0.Size = New System.Drawing.Size(33, 17)
		Label2_0.TabIndex = 59
		Label2_0.Text = "°C"
		Label1_0.BackColor = System.Drawing.SystemColors.Control
		Label1_0.Cursor = System.Windows.Forms.Cursors.Default
		Label1_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Label1_0.Location = New System.Drawing.Point(24, 32)
		Label1_0.Name = "Label1_0"
		Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label1_0.Size = New System.Drawing.Size(161, 17)
		Label1_0.TabIndex = 58
		Label1_0.Text = "Input fluid temperature"
		Label9_0.BackColor = System.Drawing.SystemColors.Control
		Label9_0.Cursor = System.Windows.Forms.Cursors.Default
		Label9_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Label9_0.ForeColor = System.Drawing.SystemColors.ControlText
		Label9_0.Location = New System.Drawing.Point(24, 256)
		Label9_0.Name = "Label9_0"
		Label9_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label9_0.Size = New System.Drawing.Size(208, 17)
		Label9_0.TabIndex = 228
		Label9_0.Text = "Adjacent frontal surface emissivity"
		Label3_83.BackColor = System.Drawing.SystemColors.Control
		Label3_83.Cursor = System.Windows.Forms.Cursors.Default
		Label3_83.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
		Label3_83.ForeColor = System.Drawing.SystemColors.ControlText
		Label3_83.Location = New System.Drawing.Point(256, 160)
		Label3_83.Name = "Label3_83"
		Label3_83.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label3_83.Size = New System.Drawing.Size(25, 17)
		Label3_83.TabIndex = 265
		Label3_83.Text = "j"
		Label3_82.BackColor = System.Drawing.SystemColors.Control
		Label3_82.Cursor = System.Windows.Forms.Cursors.Default
		Label3_82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Label3_82.ForeColor = System.Drawing.SystemColors.ControlText
		Label3_82.Location = New System.Drawing.Point(256, 256)
		Label3_82.Name = "Label3_82"
		Label3_82.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label3_82.Size = New System.Drawing.Size(25, 17)
		Label3_82.TabIndex = 255
		Label3_82.Text = "Rk"
		Label3_82.Visible = False
		Label8.BackColor = System.Drawing.SystemColors.Control
		Label8.Cursor = System.Windows.Forms.Cursors.Default
		Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Label8.Location = New System.Drawing.Point(263, 258)
		Label8.Name = "Label8"
		Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label8.Size = New System.Drawing.Size(25, 17)
		Label8.TabIndex = 255
		Label8.Text = "as"
		Label13.BackColor = System.Drawing.SystemColors.Control
		Label13.Cursor = System.Windows.Forms.Cursors.Default
		Label13.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
		Label13.ForeColor = System.Drawing.SystemColors.ControlText
		Label13.Location = New System.Drawing.Point(256, 256)
		Label13.Name = "Label13"
		Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label13.Size = New System.Drawing.Size(8, 17)
		Label13.TabIndex = 229
		Label13.Text = "e"
		Picture2.BackColor = System.Drawing.SystemColors.ButtonHighlight
		Picture2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Picture2.Cursor = System.Windows.Forms.Cursors.Default
		Picture2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Picture2.ForeColor = System.Drawing.SystemColors.ControlText
		Picture2.Image = CType(resources.GetObject("Picture2.Image"), System.Drawing.Image)
		Picture2.Location = New System.Drawing.Point(423, 21)
		Picture2.Name = "Picture2"
		Picture2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Picture2.Size = New System.Drawing.Size(296, 283)
		Picture2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Picture2.TabIndex = 260
		Picture2.TabStop = False
		Picture2.Visible = False
		Picture1.BackColor = System.Drawing.SystemColors.ButtonHighlight
		Picture1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Picture1.Cursor = System.Windows.Forms.Cursors.Default
		Picture1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Picture1.ForeColor = System.Drawing.SystemColors.ControlText
		Picture1.Image = CType(resources.GetObject("Picture1.Image"), System.Drawing.Image)
		Picture1.Location = New System.Drawing.Point(423, 21)
		Picture1.Name = "Picture1"
		Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Picture1.Size = New System.Drawing.Size(296, 283)
		Picture1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Picture1.TabIndex = 261
		Picture1.TabStop = False
		TabPage2.BackColor = System.Drawing.SystemColors.Control
		TabPage2.Controls.Add(PictureBox2)
		TabPage2.Controls.Add(GroupBox1)
		TabPage2.Controls.Add(Frame4)
		TabPage2.Location = New System.Drawing.Point(4, 22)
		TabPage2.Name = "TabPage2"
		TabPage2.Size = New System.Drawing.Size(728, 606)
		TabPage2.TabIndex = 1
		TabPage2.Text = "Absorber"
		TabPage2.UseVisualStyleBackColor = True
		PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
		PictureBox2.Location = New System.Drawing.Point(8, 576)
		PictureBox2.Name = "PictureBox2"
		PictureBox2.Size = New System.Drawing.Size(88, 24)
		PictureBox2.TabIndex = 70
		PictureBox2.TabStop = False
		GroupBox1.BackColor = System.Drawing.SystemColors.Control
		GroupBox1.Controls.Add(PctHorni)
		GroupBox1.Controls.Add(PctStredni)
		GroupBox1.Controls.Add(TxtM1)
		GroupBox1.Controls.Add(TxtM)
		GroupBox1.Controls.Add(TxtCspoj)
		GroupBox1.Controls.Add(TxtRoztec)
		GroupBox1.Controls.Add(Frame7)
		GroupBox1.Controls.Add(TxtLambdaspoje)
		GroupBox1.Controls.Add(TxtTloustkaspoje)
		GroupBox1.Controls.Add(TxtSirkaspoje)
		GroupBox1.Controls.Add(TxtDi)
		GroupBox1.Controls.Add(TxtDe)
		GroupBox1.Controls.Add(TxtLtrubek)
		GroupBox1.Controls.Add(Txtnt)
		GroupBox1.Controls.Add(CmbTypSpoje)
		GroupBox1.Controls.Add(Label1_35)
		GroupBox1.Controls.Add(Label1_34)
		GroupBox1.Controls.Add(Label1_33)
		GroupBox1.Controls.Add(Label1_32)
		GroupBox1.Controls.Add(Label1_31)
		GroupBox1.Controls.Add(Label1_29)
		GroupBox1.Controls.Add(Label1_28)
		GroupBox1.Controls.Add(Label1_27)
		GroupBox1.Controls.Add(Label1_26)
		GroupBox1.Controls.Add(Label1_25)
		GroupBox1.Controls.Add(Label1_24)
		GroupBox1.Controls.Add(Label1_23)
		GroupBox1.Controls.Add(Label3_55)
		GroupBox1.Controls.Add(Label3_23)
		GroupBox1.Controls.Add(Label3_22)
		GroupBox1.Controls.Add(Label3_21)
		GroupBox1.Controls.Add(Label3_20)
		GroupBox1.Controls.Add(Label3_19)
		GroupBox1.Controls.Add(Label3_18)
		GroupBox1.Controls.Add(Label3_17)
		GroupBox1.Controls.Add(Label3_16)
		GroupBox1.Controls.Add(Label3_15)
		GroupBox1.Controls.Add(Label3_14)
		GroupBox1.Controls.Add(Label3_13)
		GroupBox1.Controls.Add(Label2_28)
		GroupBox1.Controls.Add(Label2_27)
		GroupBox1.Controls.Add(Label2_26)
		GroupBox1.Controls.Add(Label2_25)
		GroupBox1.Controls.Add(Label2_24)
		GroupBox1.Controls.Add(Label2_23)
		GroupBox1.Controls.Add(Label2_22)
		GroupBox1.Controls.Add(Label2_17)
		GroupBox1.Controls.Add(Label2_16)
		GroupBox1.Controls.Add(Label2_15)
		GroupBox1.Controls.Add(Label2_14)
		GroupBox1.Controls.Add(PctDolni)
		GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
		GroupBox1.Location = New System.Drawing.Point(8, 155)
		GroupBox1.Name = "GroupBox1"
		GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
		GroupBox1.Size = New System.Drawing.Size(712, 405)
		GroupBox1.TabIndex = 69
		GroupBox1.TabStop = False
		GroupBox1.Text = "Pipe register parameters"
		PctHorni.BackColor = System.Drawing.SystemColors.ButtonHighlight
		PctHorni.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		PctHorni.Image = CType(resources.GetObject("PctHorni.Image"), System.Drawing.Image)
		PctHorni.Location = New System.Drawing.Point(403, 238)
		PctHorni.Name = "PctHorni"
		PctHorni.Size = New System.Drawing.Size(294, 150)
		PctHorni.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		PctHorni.TabIndex = 324
		PctHorni.TabStop = False
		PctStredni.BackColor = System.Drawing.SystemColors.ButtonHighlight
		PctStredni.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		PctStredni.Image = CType(resources.GetObject("PctStredni.Image"), System.Drawing.Image)
		PctStredni.Location = New System.Drawing.Point(403, 238)
		PctStredni.Name = "PctStredni"
		PctStredni.Size = New System.Drawing.Size(294, 150)
		PctStredni.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		PctStredni.TabIndex = 323
		PctStredni.TabStop = False
		TxtM1.Enabled = False
		TxtM1.Location = New System.Drawing.Point(620, 64)
		TxtM1.Name = "TxtM1"
		TxtM1.Size = New System.Drawing.Size(41, 20)
		TxtM1.TabIndex = 322
		TxtM.Enabled = False
		TxtM.Location = New System.Drawing.Point(620, 29)
		TxtM.Name = "TxtM"
		TxtM.Size = New System.Drawing.Size(41, 20)
		TxtM.TabIndex = 321
		TxtCspoj.Enabled = False
		TxtCspoj.Location = New System.Drawing.Point(296, 320)
		TxtCspoj.Name = "TxtCspoj"
		TxtCspoj.Size = New System.Drawing.Size(41, 20)
		TxtCspoj.TabIndex = 320
		TxtRoztec.Enabled = False
		TxtRoztec.Location = New System.Drawing.Point(297, 96)
		TxtRoztec.Name = "TxtRoztec"
		TxtRoztec.Size = New System.Drawing.Size(40, 20)
		TxtRoztec.TabIndex = 319
		Frame7.BackColor = System.Drawing.SystemColors.Control
		Frame7.Controls.Add(CmbLatkaX)
		Frame7.Controls.Add(TxtTtuh)
		Frame7.Controls.Add(TxtPomerX)
		Frame7.Controls.Add(TxtLatkaY)
		Frame7.Controls.Add(TxtPomerY)
		Frame7.Controls.Add(Label1_8)
		Frame7.Controls.Add(Label2)
		Frame7.Controls.Add(Label1_9)
		Frame7.Controls.Add(Label2_43)
		Frame7.Controls.Add(Label44)
		Frame7.Controls.Add(Label2_44)
		Frame7.Controls.Add(Label59)
		Frame7.Controls.Add(Label58)
		Frame7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Frame7.ForeColor = System.Drawing.SystemColors.ControlText
		Frame7.Location = New System.Drawing.Point(403, 96)
		Frame7.Name = "Frame7"
		Frame7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Frame7.Size = New System.Drawing.Size(296, 129)
		Frame7.TabIndex = 318
		Frame7.TabStop = False
		Frame7.Text = "Heat transfer fluid"
		CmbLatkaX.BackColor = System.Drawing.SystemColors.Window
		CmbLatkaX.Cursor = System.Windows.Forms.Cursors.Default
		CmbLatkaX.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		CmbLatkaX.ForeColor = System.Drawing.SystemColors.WindowText
		CmbLatkaX.Items.AddRange(New Object() {"Water", "Propyleneglycol", "Ethyleneglycol"})
		CmbLatkaX.Location = New System.Drawing.Point(104, 29)
		CmbLatkaX.Name = "CmbLatkaX"
		CmbLatkaX.RightToLeft = System.Windows.Forms.RightToLeft.No
		CmbLatkaX.Size = New System.Drawing.Size(102, 22)
		CmbLatkaX.TabIndex = 11
		CmbLatkaX.Text = "Water"
		TxtTtuh.AcceptsReturn = True
		TxtTtuh.BackColor = System.Drawing.SystemColors.Window
		TxtTtuh.Cursor = System.Windows.Forms.Cursors.IBeam
		TxtTtuh.Enabled = False
		TxtTtuh.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		TxtTtuh.ForeColor = System.Drawing.SystemColors.WindowText
		TxtTtuh.Location = New System.Drawing.Point(217, 93)
		TxtTtuh.MaxLength = 0
		TxtTtuh.Name = "TxtTtuh"
		TxtTtuh.RightToLeft = System.Windows.Forms.RightToLeft.No
		TxtTtuh.Size = New System.Drawing.Size(48, 20)
		TxtTtuh.TabIndex = 12
		TxtTtuh.Text = "-"
		TxtPomerX.AcceptsReturn = True
		TxtPomerX.BackColor = System.Drawing.SystemColors.Window
		TxtPomerX.Cursor = System.Windows.Forms.Cursors.IBeam
		TxtPomerX.Enabled = False
		TxtPomerX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		TxtPomerX.ForeColor = System.Drawing.SystemColors.WindowText
		TxtPomerX.Location = New System.Drawing.Point(104, 61)
		TxtPomerX.MaxLength = 0
		TxtPomerX.Name = "TxtPomerX"
		TxtPomerX.RightToLeft = System.Windows.Forms.RightToLeft.No
		TxtPomerX.Size = New System.Drawing.Size(48, 20)
		TxtPomerX.TabIndex = 12
		TxtPomerX.Text = "0"
		TxtLatkaY.AcceptsReturn = True
		TxtLatkaY.BackColor = System.Drawing.SystemColors.Window
		TxtLatkaY.Cursor = System.Windows.Forms.Cursors.IBeam
		TxtLatkaY.Enabled = False
		TxtLatkaY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		TxtLatkaY.ForeColor = System.Drawing.SystemColors.WindowText
		TxtLatkaY.Location = New System.Drawing.Point(217, 29)
		TxtLatkaY.MaxLength = 0
		TxtLatkaY.Name = "TxtLatkaY"
		TxtLatkaY.RightToLeft = System.Windows.Forms.RightToLeft.No
		TxtLatkaY.Size = New System.Drawing.Size(48, 20)
		TxtLatkaY.TabIndex = 14
		TxtLatkaY.Text = "Water"
		TxtPomerY.AcceptsReturn = True
		TxtPomerY.BackColor = System.Drawing.SystemColors.Window
		TxtPomerY.Cursor = System.Windows.Forms.Cursors.IBeam
		TxtPomerY.Enabled = False
		TxtPomerY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		TxtPomerY.ForeColor = System.Drawing.SystemColors.WindowText
		TxtPomerY.Location = New System.Drawing.Point(217, 61)
		TxtPomerY.MaxLength = 0
		TxtPomerY.Name = "TxtPomerY"
		TxtPomerY.RightToLeft = System.Windows.Forms.RightToLeft.No
		TxtPomerY.Size = New System.Drawing.Size(48, 20)
		TxtPomerY.TabIndex = 14
		TxtPomerY.Text = "100"
		Label1_8.BackColor = System.Drawing.SystemColors.Control
		Label1_8.Cursor = System.Windows.Forms.Cursors.Default
		Label1_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Label1_8.ForeColor = System.Drawing.SystemColors.ControlText
		Label1_8.Location = New System.Drawing.Point(16, 29)
		Label1_8.Name = "Label1_8"
		Label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label1_8.Size = New System.Drawing.Size(72, 20)
		Label1_8.TabIndex = 262
		Label1_8.Text = "Fluid type"
		Label2.BackColor = System.Drawing.SystemColors.Control
		Label2.Cursor = System.Windows.Forms.Cursors.Default
		Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Label2.Location = New System.Drawing.Point(16, 93)
		Label2.Name = "Label2"
		Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label2.Size = New System.Drawing.Size(120, 20)
		Label2.TabIndex = 261
		Label2.Text = "Freezing temperature"
		Label1_9.BackColor = System.Drawing.SystemColors.Control
		Label1_9.Cursor = System.Windows.Forms.Cursors.Default
		Label1_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Label1_9.ForeColor = System.Drawing.SystemColors.ControlText
		Label1_9.Location = New System.Drawing.Point(16, 61)
		Label1_9.Name = "Label1_9"
		Label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label1_9.Size = New System.Drawing.Size(72, 17)
		Label1_9.TabIndex = 261
		Label1_9.Text = "Mixing ratio"
		Label2_43.BackColor = System.Drawing.SystemColors.Control
		Label2_43.Cursor = System.Windows.Forms.Cursors.Default
		Label2_43.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label2_43.ForeColor = System.Drawing.SystemColors.ControlText
		Label2_43.Location = New System.Drawing.Point(156, 61)
		Label2_43.Name = "Label2_43"
		Label2_43.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label2_43.Size = New System.Drawing.Size(17, 17)
		Label2_43.TabIndex = 260
		Label2_43.Text = "%"
		Label44.BackColor = System.Drawing.SystemColors.Control
		Label44.Cursor = System.Windows.Forms.Cursors.Default
		Label44.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label44.ForeColor = System.Drawing.SystemColors.ControlText
		Label44.Location = New System.Drawing.Point(270, 96)
		Label44.Name = "Label44"
		Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
	End Sub
End Class
