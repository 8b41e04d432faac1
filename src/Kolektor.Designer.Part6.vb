Option Strict Off
Option Explicit On 
Partial Public Class Kolektor
	Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Kolektor))
        '
        'Txthpz2abs
        '
        Me.Txthpz2abs.Name = "Txthpz2abs"
        Me.Txthpz2abs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txthpz2abs.Size = New System.Drawing.Size(33, 20)
        Me.Txthpz2abs.TabIndex = 304
        Me.Txthpz2abs.TabStop = False
        Me.Txthpz2abs.Text = "???"
        '
        'CmbHpz2abs
        '
        Me.CmbHpz2abs.BackColor = System.Drawing.SystemColors.Window
        Me.CmbHpz2abs.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbHpz2abs.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbHpz2abs.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbHpz2abs.Items.AddRange(New Object() {"Randall", "Schinkel", "Yin", "Niemann", "Correlation A1"})
        Me.CmbHpz2abs.Location = New System.Drawing.Point(8, 24)
        Me.CmbHpz2abs.Name = "CmbHpz2abs"
        Me.CmbHpz2abs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbHpz2abs.Size = New System.Drawing.Size(105, 22)
        Me.CmbHpz2abs.TabIndex = 51
        Me.CmbHpz2abs.Text = "Niemann"
        '
        'Label3_76
        '
        Me.Label3_76.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_76.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_76.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_76.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_76.Location = New System.Drawing.Point(8, 56)
        Me.Label3_76.Name = "Label3_76"
        Me.Label3_76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_76.Size = New System.Drawing.Size(22, 17)
        Me.Label3_76.TabIndex = 287
        Me.Label3_76.Text = "hp"
        '
        'Label2_51
        '
        Me.Label2_51.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_51.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_51.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_51.Location = New System.Drawing.Point(72, 56)
        Me.Label2_51.Name = "Label2_51"
        Me.Label2_51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_51.Size = New System.Drawing.Size(41, 17)
        Me.Label2_51.TabIndex = 286
        Me.Label2_51.Text = "W/m2K"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(8, 88)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(97, 17)
        Me.Label7.TabIndex = 285
        Me.Label7.Text = "for any slope"
        '
        'Frame15
        '
        Me.Frame15.BackColor = System.Drawing.SystemColors.Control
        Me.Frame15.Controls.Add(Me.Txthpp2abs)
        Me.Frame15.Controls.Add(Me.CmbHpp2abs)
        Me.Frame15.Controls.Add(Me.Label3_75)
        Me.Frame15.Controls.Add(Me.Label2_50)
        Me.Frame15.Controls.Add(Me.Label6)
        Me.Frame15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame15.Location = New System.Drawing.Point(216, 280)
        Me.Frame15.Name = "Frame15"
        Me.Frame15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame15.Size = New System.Drawing.Size(126, 113)
        Me.Frame15.TabIndex = 296
        Me.Frame15.TabStop = False
        Me.Frame15.Text = "Convection abs - p2"
        '
        'Txthpp2abs
        '
        Me.Txthpp2abs.AcceptsReturn = True
        Me.Txthpp2abs.BackColor = System.Drawing.SystemColors.Window
        Me.Txthpp2abs.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Txthpp2abs.Enabled = False
        Me.Txthpp2abs.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txthpp2abs.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txthpp2abs.Location = New System.Drawing.Point(32, 56)
        Me.Txthpp2abs.MaxLength = 0
        Me.Txthpp2abs.Name = "Txthpp2abs"
        Me.Txthpp2abs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txthpp2abs.Size = New System.Drawing.Size(33, 20)
        Me.Txthpp2abs.TabIndex = 303
        Me.Txthpp2abs.TabStop = False
        Me.Txthpp2abs.Text = "???"
        '
        'CmbHpp2abs
        '
        Me.CmbHpp2abs.BackColor = System.Drawing.SystemColors.Window
        Me.CmbHpp2abs.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbHpp2abs.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbHpp2abs.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbHpp2abs.Items.AddRange(New Object() {"Hollands", "Buchberg", "Randall", "Schinkel", "Niemann", "Correlation A1"})
        Me.CmbHpp2abs.Location = New System.Drawing.Point(8, 24)
        Me.CmbHpp2abs.Name = "CmbHpp2abs"
        Me.CmbHpp2abs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbHpp2abs.Size = New System.Drawing.Size(105, 22)
        Me.CmbHpp2abs.TabIndex = 50
        Me.CmbHpp2abs.Text = "Niemann"
        '
        'Label3_75
        '
        Me.Label3_75.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_75.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_75.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_75.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_75.Location = New System.Drawing.Point(8, 56)
        Me.Label3_75.Name = "Label3_75"
        Me.Label3_75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_75.Size = New System.Drawing.Size(22, 17)
        Me.Label3_75.TabIndex = 283
        Me.Label3_75.Text = "hp"
        '
        'Label2_50
        '
        Me.Label2_50.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_50.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_50.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_50.Location = New System.Drawing.Point(72, 56)
        Me.Label2_50.Name = "Label2_50"
        Me.Label2_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_50.Size = New System.Drawing.Size(41, 17)
        Me.Label2_50.TabIndex = 282
        Me.Label2_50.Text = "W/m2K"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(8, 88)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(105, 17)
        Me.Label6.TabIndex = 281
        Me.Label6.Text = "for slope 45°"
        '
        'Frame19
        '
        Me.Frame19.BackColor = System.Drawing.SystemColors.Control
        Me.Frame19.Controls.Add(Me.Txthsp2abs)
        Me.Frame19.Controls.Add(Me.Label3_71)
        Me.Frame19.Controls.Add(Me.Label2_46)
        Me.Frame19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame19.Location = New System.Drawing.Point(216, 120)
        Me.Frame19.Name = "Frame19"
        Me.Frame19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame19.Size = New System.Drawing.Size(126, 89)
        Me.Frame19.TabIndex = 295
        Me.Frame19.TabStop = False
        Me.Frame19.Text = "Radiation abs - p2"
        '
        'Txthsp2abs
        '
        Me.Txthsp2abs.AcceptsReturn = True
        Me.Txthsp2abs.BackColor = System.Drawing.SystemColors.Window
        Me.Txthsp2abs.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Txthsp2abs.Enabled = False
        Me.Txthsp2abs.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txthsp2abs.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txthsp2abs.Location = New System.Drawing.Point(32, 40)
        Me.Txthsp2abs.MaxLength = 0
        Me.Txthsp2abs.Name = "Txthsp2abs"
        Me.Txthsp2abs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txthsp2abs.Size = New System.Drawing.Size(33, 20)
        Me.Txthsp2abs.TabIndex = 305
        Me.Txthsp2abs.TabStop = False
        Me.Txthsp2abs.Text = "???"
        '
        'Label3_71
        '
        Me.Label3_71.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_71.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_71.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_71.Location = New System.Drawing.Point(8, 41)
        Me.Label3_71.Name = "Label3_71"
        Me.Label3_71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_71.Size = New System.Drawing.Size(22, 17)
        Me.Label3_71.TabIndex = 296
        Me.Label3_71.Text = "hs"
        '
        'Label2_46
        '
        Me.Label2_46.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_46.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_46.Location = New System.Drawing.Point(72, 41)
        Me.Label2_46.Name = "Label2_46"
        Me.Label2_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_46.Size = New System.Drawing.Size(41, 17)
        Me.Label2_46.TabIndex = 295
        Me.Label2_46.Text = "W/m2K"
        '
        'Frame13
        '
        Me.Frame13.BackColor = System.Drawing.SystemColors.Control
        Me.Frame13.Controls.Add(Me.Txthsp1a)
        Me.Frame13.Controls.Add(Me.CmbHsp1a)
        Me.Frame13.Controls.Add(Me.Label2_64)
        Me.Frame13.Controls.Add(Me.Label3_62)
        Me.Frame13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame13.Location = New System.Drawing.Point(48, 120)
        Me.Frame13.Name = "Frame13"
        Me.Frame13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame13.Size = New System.Drawing.Size(121, 89)
        Me.Frame13.TabIndex = 278
        Me.Frame13.TabStop = False
        Me.Frame13.Text = "Radiation p1 - a"
        '
        'Txthsp1a
        '
        Me.Txthsp1a.AcceptsReturn = True
        Me.Txthsp1a.BackColor = System.Drawing.SystemColors.Window
        Me.Txthsp1a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Txthsp1a.Enabled = False
        Me.Txthsp1a.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txthsp1a.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txthsp1a.Location = New System.Drawing.Point(32, 56)
        Me.Txthsp1a.MaxLength = 0
        Me.Txthsp1a.Name = "Txthsp1a"
        Me.Txthsp1a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txthsp1a.Size = New System.Drawing.Size(33, 20)
        Me.Txthsp1a.TabIndex = 301
        Me.Txthsp1a.TabStop = False
        Me.Txthsp1a.Text = "???"
        '
        'CmbHsp1a
        '
        Me.CmbHsp1a.BackColor = System.Drawing.SystemColors.Window
        Me.CmbHsp1a.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbHsp1a.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbHsp1a.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbHsp1a.Items.AddRange(New Object() {"EN 6946", "Swinbank", "Bliss", "Berdahl, Martin", "Brunt"})
        Me.CmbHsp1a.Location = New System.Drawing.Point(8, 24)
        Me.CmbHsp1a.Name = "CmbHsp1a"
        Me.CmbHsp1a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbHsp1a.Size = New System.Drawing.Size(105, 22)
        Me.CmbHsp1a.TabIndex = 48
        Me.CmbHsp1a.Text = "EN 6946"
        '
        'Label2_64
        '
        Me.Label2_64.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_64.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_64.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_64.Location = New System.Drawing.Point(72, 56)
        Me.Label2_64.Name = "Label2_64"
        Me.Label2_64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_64.Size = New System.Drawing.Size(41, 17)
        Me.Label2_64.TabIndex = 275
        Me.Label2_64.Text = "W/m2K"
        '
        'Label3_62
        '
        Me.Label3_62.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_62.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_62.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_62.Location = New System.Drawing.Point(8, 56)
        Me.Label3_62.Name = "Label3_62"
        Me.Label3_62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_62.Size = New System.Drawing.Size(21, 17)
        Me.Label3_62.TabIndex = 274
        Me.Label3_62.Text = "hs"
        '
        'Frame14
        '
        Me.Frame14.BackColor = System.Drawing.SystemColors.Control
        Me.Frame14.Controls.Add(Me.Txthpp1a)
        Me.Frame14.Controls.Add(Me.CmbHpp1a)
        Me.Frame14.Controls.Add(Me.Label5)
        Me.Frame14.Controls.Add(Me.Label2_45)
        Me.Frame14.Controls.Add(Me.Label3_63)
        Me.Frame14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame14.Location = New System.Drawing.Point(48, 280)
        Me.Frame14.Name = "Frame14"
        Me.Frame14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame14.Size = New System.Drawing.Size(121, 113)
        Me.Frame14.TabIndex = 277
        Me.Frame14.TabStop = False
        Me.Frame14.Text = "Convection p1 - a"
        '
        'Txthpp1a
        '
        Me.Txthpp1a.AcceptsReturn = True
        Me.Txthpp1a.BackColor = System.Drawing.SystemColors.Window
        Me.Txthpp1a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Txthpp1a.Enabled = False
        Me.Txthpp1a.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txthpp1a.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txthpp1a.Location = New System.Drawing.Point(32, 56)
        Me.Txthpp1a.MaxLength = 0
        Me.Txthpp1a.Name = "Txthpp1a"
        Me.Txthpp1a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txthpp1a.Size = New System.Drawing.Size(33, 20)
        Me.Txthpp1a.TabIndex = 302
        Me.Txthpp1a.TabStop = False
        Me.Txthpp1a.Text = "???"
        '
        'CmbHpp1a
        '
        Me.CmbHpp1a.BackColor = System.Drawing.SystemColors.Window
        Me.CmbHpp1a.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbHpp1a.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbHpp1a.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbHpp1a.Items.AddRange(New Object() {"McAdams", "Watmuff", "Test", "Kumar", "Sharples"})
        Me.CmbHpp1a.Location = New System.Drawing.Point(8, 24)
        Me.CmbHpp1a.Name = "CmbHpp1a"
        Me.CmbHpp1a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbHpp1a.Size = New System.Drawing.Size(105, 22)
        Me.CmbHpp1a.TabIndex = 49
        Me.CmbHpp1a.Text = "McAdams"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(8, 88)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(108, 17)
        Me.Label5.TabIndex = 279
        Me.Label5.Text = "for all w"
        '
        'Label2_45
        '
        Me.Label2_45.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_45.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_45.Location = New System.Drawing.Point(72, 56)
        Me.Label2_45.Name = "Label2_45"
        Me.Label2_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_45.Size = New System.Drawing.Size(41, 17)
        Me.Label2_45.TabIndex = 278
        Me.Label2_45.Text = "W/m2K"
        '
        'Label3_63
        '
        Me.Label3_63.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_63.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_63.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_63.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_63.Location = New System.Drawing.Point(8, 56)
        Me.Label3_63.Name = "Label3_63"
        Me.Label3_63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_63.Size = New System.Drawing.Size(33, 17)
        Me.Label3_63.TabIndex = 277
        Me.Label3_63.Text = "hp"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(8, 576)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(88, 24)
        Me.PictureBox4.TabIndex = 3
        Me.PictureBox4.TabStop = False
        '
        'Label3_42
        '
        Me.Label3_42.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_42.Location = New System.Drawing.Point(16, 48)
        Me.Label3_42.Name = "Label3_42"
        Me.Label3_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_42.Size = New System.Drawing.Size(16, 17)
        Me.Label3_42.TabIndex = 314
        Me.Label3_42.Text = "ta"
        '
        'Label2_56
        '
        Me.Label2_56.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_56.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_56.Location = New System.Drawing.Point(152, 72)
        Me.Label2_56.Name = "Label2_56"
        Me.Label2_56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_56.Size = New System.Drawing.Size(21, 17)
        Me.Label2_56.TabIndex = 325
        Me.Label2_56.Text = "°C"
        '
        'Label2_60
        '
        Me.Label2_60.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_60.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_60.Location = New System.Drawing.Point(468, 241)
        Me.Label2_60.Name = "Label2_60"
        Me.Label2_60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_60.Size = New System.Drawing.Size(22, 17)
        Me.Label2_60.TabIndex = 329
        Me.Label2_60.Text = "°C"
        '
        'Label2_58
        '
        Me.Label2_58.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_58.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_58.Location = New System.Drawing.Point(704, 72)
        Me.Label2_58.Name = "Label2_58"
        Me.Label2_58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_58.Size = New System.Drawing.Size(24, 17)
        Me.Label2_58.TabIndex = 327
        Me.Label2_58.Text = "°C"
        '
        'Label2_57
        '
        Me.Label2_57.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_57.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_57.Location = New System.Drawing.Point(32, 72)
        Me.Label2_57.Name = "Label2_57"
        Me.Label2_57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_57.Size = New System.Drawing.Size(24, 17)
        Me.Label2_57.TabIndex = 326
        Me.Label2_57.Text = "°C"
        '
        'Label2_55
        '
        Me.Label2_55.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_55.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_55.Location = New System.Drawing.Point(616, 72)
        Me.Label2_55.Name = "Label2_55"
        Me.Label2_55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_55.Size = New System.Drawing.Size(25, 20)
        Me.Label2_55.TabIndex = 324
        Me.Label2_55.Text = "°C"
        '
        'Label2_54
        '
        Me.Label2_54.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_54.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_54.Location = New System.Drawing.Point(259, 72)
        Me.Label2_54.Name = "Label2_54"
        Me.Label2_54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_54.Size = New System.Drawing.Size(24, 17)
        Me.Label2_54.TabIndex = 323
        Me.Label2_54.Text = "°C"
        '
        'TxtTm
        '
        Me.TxtTm.AcceptsReturn = True
        Me.TxtTm.BackColor = System.Drawing.SystemColors.Window
        Me.TxtTm.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtTm.Enabled = False
        Me.TxtTm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TxtTm.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtTm.Location = New System.Drawing.Point(428, 240)
        Me.TxtTm.MaxLength = 0
        Me.TxtTm.Name = "TxtTm"
        Me.TxtTm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtTm.Size = New System.Drawing.Size(35, 20)
        Me.TxtTm.TabIndex = 337
        Me.TxtTm.TabStop = False
        Me.TxtTm.Text = "???"
        '
        'TxtTabs
        '
        Me.TxtTabs.AcceptsReturn = True
        Me.TxtTabs.BackColor = System.Drawing.SystemColors.Window
        Me.TxtTabs.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtTabs.Enabled = False
        Me.TxtTabs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TxtTabs.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtTabs.Location = New System.Drawing.Point(272, 240)
        Me.TxtTabs.MaxLength = 0
        Me.TxtTabs.Name = "TxtTabs"
        Me.TxtTabs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtTabs.Size = New System.Drawing.Size(33, 20)
        Me.TxtTabs.TabIndex = 336
        Me.TxtTabs.TabStop = False
        Me.TxtTabs.Text = "???"
        '
        'TxtFR
        '
        Me.TxtFR.AcceptsReturn = True
        Me.TxtFR.BackColor = System.Drawing.SystemColors.Window
        Me.TxtFR.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtFR.Enabled = False
        Me.TxtFR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TxtFR.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtFR.Location = New System.Drawing.Point(307, 97)
        Me.TxtFR.MaxLength = 0
        Me.TxtFR.Name = "TxtFR"
        Me.TxtFR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtFR.Size = New System.Drawing.Size(33, 20)
        Me.TxtFR.TabIndex = 335
        Me.TxtFR.TabStop = False
        Me.TxtFR.Text = "???"
        '
        'TxtFscarou
        '
        Me.TxtFscarou.AcceptsReturn = True
        Me.TxtFscarou.BackColor = System.Drawing.SystemColors.Window
        Me.TxtFscarou.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtFscarou.Enabled = False
        Me.TxtFscarou.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TxtFscarou.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtFscarou.Location = New System.Drawing.Point(307, 72)
        Me.TxtFscarou.MaxLength = 0
        Me.TxtFscarou.Name = "TxtFscarou"
        Me.TxtFscarou.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtFscarou.Size = New System.Drawing.Size(33, 20)
        Me.TxtFscarou.TabIndex = 335
        Me.TxtFscarou.TabStop = False
        Me.TxtFscarou.Text = "???"
        '
        'TxtTp2
        '
        Me.TxtTp2.AcceptsReturn = True
        Me.TxtTp2.BackColor = System.Drawing.SystemColors.Window
        Me.TxtTp2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtTp2.Enabled = False
        Me.TxtTp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TxtTp2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtTp2.Location = New System.Drawing.Point(224, 72)
        Me.TxtTp2.MaxLength = 0
        Me.TxtTp2.Name = "TxtTp2"
        Me.TxtTp2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtTp2.Size = New System.Drawing.Size(33, 20)
        Me.TxtTp2.TabIndex = 335
        Me.TxtTp2.TabStop = False
        Me.TxtTp2.Text = "???"
        '
        'TxtTp1
        '
        Me.TxtTp1.AcceptsReturn = True
        Me.TxtTp1.BackColor = System.Drawing.SystemColors.Window
        Me.TxtTp1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtTp1.Enabled = False
        Me.TxtTp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TxtTp1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtTp1.Location = New System.Drawing.Point(120, 72)
        Me.TxtTp1.MaxLength = 0
        Me.TxtTp1.Name = "TxtTp1"
        Me.TxtTp1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtTp1.Size = New System.Drawing.Size(33, 20)
        Me.TxtTp1.TabIndex = 334
        Me.TxtTp1.TabStop = False
        Me.TxtTp1.Text = "???"
        '
        'TxtTz2
        '
        Me.TxtTz2.AcceptsReturn = True
        Me.TxtTz2.BackColor = System.Drawing.SystemColors.Window
        Me.TxtTz2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtTz2.Enabled = False
        Me.TxtTz2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TxtTz2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtTz2.Location = New System.Drawing.Point(472, 72)
        Me.TxtTz2.MaxLength = 0
        Me.TxtTz2.Name = "TxtTz2"
        Me.TxtTz2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtTz2.Size = New System.Drawing.Size(33, 20)
        Me.TxtTz2.TabIndex = 333
        Me.TxtTz2.TabStop = False
        Me.TxtTz2.Text = "???"
        '
        'TxtTz1
        '
        Me.TxtTz1.AcceptsReturn = True
        Me.TxtTz1.BackColor = System.Drawing.SystemColors.Window
        Me.TxtTz1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtTz1.Enabled = False
        Me.TxtTz1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TxtTz1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtTz1.Location = New System.Drawing.Point(584, 72)
        Me.TxtTz1.MaxLength = 0
        Me.TxtTz1.Name = "TxtTz1"
        Me.TxtTz1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtTz1.Size = New System.Drawing.Size(33, 20)
        Me.TxtTz1.TabIndex = 332
        Me.TxtTz1.TabStop = False
        Me.TxtTz1.Text = "???"
        '
        'LblTa2
        '
        Me.LblTa2.BackColor = System.Drawing.SystemColors.Control
        Me.LblTa2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblTa2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LblTa2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblTa2.Location = New System.Drawing.Point(680, 72)
        Me.LblTa2.Name = "LblTa2"
        Me.LblTa2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblTa2.Size = New System.Drawing.Size(17, 17)
        Me.LblTa2.TabIndex = 331
        Me.LblTa2.Text = "??"
        '
        'Label2_61
        '
        Me.Label2_61.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_61.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_61.Location = New System.Drawing.Point(312, 241)
        Me.Label2_61.Name = "Label2_61"
        Me.Label2_61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_61.Size = New System.Drawing.Size(22, 17)
        Me.Label2_61.TabIndex = 330
        Me.Label2_61.Text = "°C"
        '
        'Label2_59
        '
        Me.Label2_59.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_59.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_59.Location = New System.Drawing.Point(504, 72)
        Me.Label2_59.Name = "Label2_59"
        Me.Label2_59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_59.Size = New System.Drawing.Size(24, 17)
        Me.Label2_59.TabIndex = 328
        Me.Label2_59.Text = "°C"
        '
        'Label3_53
        '
        Me.Label3_53.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_53.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_53.Location = New System.Drawing.Point(688, 48)
        Me.Label3_53.Name = "Label3_53"
        Me.Label3_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_53.Size = New System.Drawing.Size(21, 17)
        Me.Label3_53.TabIndex = 321
        Me.Label3_53.Text = "ta"
        '
        'Label3_52
        '
        Me.Label3_52.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_52.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_52.Location = New System.Drawing.Point(584, 48)
        Me.Label3_52.Name = "Label3_52"
        Me.Label3_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_52.Size = New System.Drawing.Size(24, 17)
        Me.Label3_52.TabIndex = 320
        Me.Label3_52.Text = "tz1"
        '
        'Label3_51
        '
        Me.Label3_51.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_51.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_51.Location = New System.Drawing.Point(472, 48)
        Me.Label3_51.Name = "Label3_51"
        Me.Label3_51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_51.Size = New System.Drawing.Size(24, 17)
        Me.Label3_51.TabIndex = 319
        Me.Label3_51.Text = "tz2"
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.SystemColors.Control
        Me.Label67.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label67.Location = New System.Drawing.Point(561, 400)
        Me.Label67.Name = "Label67"
        Me.Label67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label67.Size = New System.Drawing.Size(23, 17)
        Me.Label67.TabIndex = 318
        Me.Label67.Text = "z2"
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.SystemColors.Control
        Me.Label65.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label65.Location = New System.Drawing.Point(207, 400)
        Me.Label65.Name = "Label65"
        Me.Label65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label65.Size = New System.Drawing.Size(23, 17)
        Me.Label65.TabIndex = 318
        Me.Label65.Text = "p2"
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.SystemColors.Control
        Me.Label66.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label66.Location = New System.Drawing.Point(521, 400)
        Me.Label66.Name = "Label66"
        Me.Label66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label66.Size = New System.Drawing.Size(23, 17)
        Me.Label66.TabIndex = 318
        Me.Label66.Text = "z1"
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.SystemColors.Control
        Me.Label64.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label64.Location = New System.Drawing.Point(167, 400)
        Me.Label64.Name = "Label64"
        Me.Label64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label64.Size = New System.Drawing.Size(23, 17)
        Me.Label64.TabIndex = 318
        Me.Label64.Text = "p1"
        '
        'Label3_50
        '
        Me.Label3_50.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_50.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_50.Location = New System.Drawing.Point(120, 48)
        Me.Label3_50.Name = "Label3_50"
        Me.Label3_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_50.Size = New System.Drawing.Size(32, 17)
        Me.Label3_50.TabIndex = 318
        Me.Label3_50.Text = "tp1"
        '
        'Label3_43
        '
        Me.Label3_43.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_43.Location = New System.Drawing.Point(398, 241)
        Me.Label3_43.Name = "Label3_43"
        Me.Label3_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_43.Size = New System.Drawing.Size(31, 17)
        Me.Label3_43.TabIndex = 317
        Me.Label3_43.Text = "tm ="
        '
        'Label3_46
        '
        Me.Label3_46.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_46.Location = New System.Drawing.Point(233, 241)
        Me.Label3_46.Name = "Label3_46"
        Me.Label3_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_46.Size = New System.Drawing.Size(37, 17)
        Me.Label3_46.TabIndex = 316
        Me.Label3_46.Text = "tabs ="
        '
        'Label3_44
        '
        Me.Label3_44.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_44.Location = New System.Drawing.Point(230, 48)
        Me.Label3_44.Name = "Label3_44"
        Me.Label3_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_44.Size = New System.Drawing.Size(40, 17)
        Me.Label3_44.TabIndex = 315
        Me.Label3_44.Text = "tp2"
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureBox5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(347, 64)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureBox5.Size = New System.Drawing.Size(48, 328)
        Me.PictureBox5.TabIndex = 308
        Me.PictureBox5.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox7.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureBox7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(170, 64)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureBox7.Size = New System.Drawing.Size(45, 328)
        Me.PictureBox7.TabIndex = 308
        Me.PictureBox7.TabStop = False
        '
        'LblTstag
        '
        Me.LblTstag.BackColor = System.Drawing.SystemColors.Control
        Me.LblTstag.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblTstag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LblTstag.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblTstag.Location = New System.Drawing.Point(628, 400)
        Me.LblTstag.Name = "LblTstag"
        Me.LblTstag.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblTstag.Size = New System.Drawing.Size(30, 17)
        Me.LblTstag.TabIndex = 339
        Me.LblTstag.Text = "??"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(592, 400)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(36, 17)
        Me.Label3.TabIndex = 342
        Me.Label3.Text = "tstg ="
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(664, 400)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(22, 17)
        Me.Label4.TabIndex = 343
        Me.Label4.Text = "°C"
        '
        'Frame5
        '
        Me.Frame5.BackColor = System.Drawing.SystemColors.Control
        Me.Frame5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame5.Location = New System.Drawing.Point(16, 192)
        Me.Frame5.Name = "Frame5"
        Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame5.Size = New System.Drawing.Size(713, 376)
        Me.Frame5.TabIndex = 68
        Me.Frame5.TabStop = False
        Me.Frame5.Text = "Parametry potrubí registru"
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(302, 651)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(248, 16)
        Me.ProgressBar1.TabIndex = 344
        '
        'Kolektor
        '
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.AllowDrop = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(754, 667)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.StatusBar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MainMenu1
        Me.Name = "Kolektor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kolektor 2.2"
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.Frame3.ResumeLayout(False)
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        CType(Me.Picture2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PctHorni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PctStredni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame7.ResumeLayout(False)
        Me.Frame7.PerformLayout()
        CType(Me.PctDolni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame4.ResumeLayout(False)
        Me.Frame4.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame8.ResumeLayout(False)
        Me.Frame8.PerformLayout()
        Me.Frame6.ResumeLayout(False)
        Me.Frame6.PerformLayout()
        Me.Frame10.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.Picture8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame11.ResumeLayout(False)
        Me.Frame11.PerformLayout()
        Me.Frame9.ResumeLayout(False)
        Me.Frame9.PerformLayout()
        Me.Frame17.ResumeLayout(False)
        Me.Frame17.PerformLayout()
        Me.Frame20.ResumeLayout(False)
        Me.Frame20.PerformLayout()
        Me.Frame18.ResumeLayout(False)
        Me.Frame18.PerformLayout()
        Me.Frame16.ResumeLayout(False)
        Me.Frame16.PerformLayout()
        Me.Frame15.ResumeLayout(False)
        Me.Frame15.PerformLayout()
        Me.Frame19.ResumeLayout(False)
        Me.Frame19.PerformLayout()
        Me.Frame13.ResumeLayout(False)
        Me.Frame13.PerformLayout()
        Me.Frame14.ResumeLayout(False)
        Me.Frame14.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
	
End Class
