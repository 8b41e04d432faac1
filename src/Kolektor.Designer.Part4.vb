Partial Class Kolektor
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Kolektor))
        Me.Label2_13.Location = New System.Drawing.Point(288, 96)
        Me.Label2_13.Name = "Label2_13"
        Me.Label2_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_13.Size = New System.Drawing.Size(33, 17)
        Me.Label2_13.TabIndex = 114
        Me.Label2_13.Text = "mm"
        Me.Label66_0.BackColor = System.Drawing.SystemColors.Control
        Me.Label66_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label66_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label66_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label66_0.Location = New System.Drawing.Point(576, 35)
        Me.Label66_0.Name = "Label66_0"
        Me.Label66_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label66_0.Size = New System.Drawing.Size(25, 17)
        Me.Label66_0.TabIndex = 72
        Me.Label66_0.Text = "abs"
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(200, 100)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(25, 17)
        Me.Label1.TabIndex = 72
        Me.Label1.Text = "abs"
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(192, 96)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(12, 17)
        Me.Label9.TabIndex = 135
        Me.Label9.Text = "d"
        Me.TabPage3.Controls.Add(Me.GroupBox4)
        Me.TabPage3.Controls.Add(Me.GroupBox2)
        Me.TabPage3.Controls.Add(Me.PictureBox3)
        Me.TabPage3.Controls.Add(Me.Frame8)
        Me.TabPage3.Controls.Add(Me.Frame6)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(728, 606)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Glazing and insulation"
        Me.TabPage3.UseVisualStyleBackColor = True
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.Controls.Add(Me.Label28)
        Me.GroupBox4.Controls.Add(Me.Label27)
        Me.GroupBox4.Controls.Add(Me.TxtTauAlfa)
        Me.GroupBox4.Location = New System.Drawing.Point(420, 388)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(300, 182)
        Me.GroupBox4.TabIndex = 78
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Optical efficiency of collector"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(236, 32)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(10, 13)
        Me.Label29.TabIndex = 3
        Me.Label29.Text = "-"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label28.Location = New System.Drawing.Point(65, 32)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(18, 13)
        Me.Label28.TabIndex = 1
        Me.Label28.Text = "ta"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(17, 32)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(109, 13)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "Effective        product"
        '
        'TxtTauAlfa
        '
        Me.TxtTauAlfa.AcceptsReturn = True
        Me.TxtTauAlfa.BackColor = System.Drawing.SystemColors.Window
        Me.TxtTauAlfa.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtTauAlfa.Enabled = False
        Me.TxtTauAlfa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TxtTauAlfa.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtTauAlfa.Location = New System.Drawing.Point(188, 32)
        Me.TxtTauAlfa.MaxLength = 0
        Me.TxtTauAlfa.Name = "TxtTauAlfa"
        Me.TxtTauAlfa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtTauAlfa.Size = New System.Drawing.Size(41, 20)
        Me.TxtTauAlfa.TabIndex = 35
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.CmbVypln)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.Txtp)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Location = New System.Drawing.Point(420, 279)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(299, 103)
        Me.GroupBox2.TabIndex = 77
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Gas filling of collector interior"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(17, 32)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(63, 13)
        Me.Label26.TabIndex = 4
        Me.Label26.Text = "Type of gas"
        '
        'CmbVypln
        '
        Me.CmbVypln.Enabled = False
        Me.CmbVypln.FormattingEnabled = True
        Me.CmbVypln.Items.AddRange(New Object() {"Air", "Argon", "Xenon", "Krypton", "CO2"})
        Me.CmbVypln.Location = New System.Drawing.Point(188, 32)
        Me.CmbVypln.Name = "CmbVypln"
        Me.CmbVypln.Size = New System.Drawing.Size(88, 21)
        Me.CmbVypln.TabIndex = 3
        Me.CmbVypln.Text = "Air"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(236, 67)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(26, 13)
        Me.Label24.TabIndex = 2
        Me.Label24.Text = "kPa"
        '
        'Txtp
        '
        Me.Txtp.Location = New System.Drawing.Point(188, 64)
        Me.Txtp.Name = "Txtp"
        Me.Txtp.Size = New System.Drawing.Size(41, 20)
        Me.Txtp.TabIndex = 1
        Me.Txtp.Text = "100"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(17, 64)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(69, 13)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "Gas pressure"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(8, 576)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(88, 24)
        Me.PictureBox3.TabIndex = 76
        Me.PictureBox3.TabStop = False
        '
        'Frame8
        '
        Me.Frame8.BackColor = System.Drawing.SystemColors.Control
        Me.Frame8.Controls.Add(Me.TxtRizol)
        Me.Frame8.Controls.Add(Me.TxtLambdaIz)
        Me.Frame8.Controls.Add(Me.TxtEramue)
        Me.Frame8.Controls.Add(Me.TxtEizol)
        Me.Frame8.Controls.Add(Me.Txtdiz)
        Me.Frame8.Controls.Add(Me.CmbMatIzolace)
        Me.Frame8.Controls.Add(Me.Label1_45)
        Me.Frame8.Controls.Add(Me.Label1_44)
        Me.Frame8.Controls.Add(Me.Label1_43)
        Me.Frame8.Controls.Add(Me.Label1_42)
        Me.Frame8.Controls.Add(Me.Label1_41)
        Me.Frame8.Controls.Add(Me.Label1_40)
        Me.Frame8.Controls.Add(Me.Label2_42)
        Me.Frame8.Controls.Add(Me.Label3_32)
        Me.Frame8.Controls.Add(Me.Label3_31)
        Me.Frame8.Controls.Add(Me.Label3_29)
        Me.Frame8.Controls.Add(Me.Label3_28)
        Me.Frame8.Controls.Add(Me.Label61)
        Me.Frame8.Controls.Add(Me.Label62)
        Me.Frame8.Controls.Add(Me.Label3_27)
        Me.Frame8.Controls.Add(Me.Label3_26)
        Me.Frame8.Controls.Add(Me.Label3_25)
        Me.Frame8.Controls.Add(Me.Label3_24)
        Me.Frame8.Controls.Add(Me.Label2_38)
        Me.Frame8.Controls.Add(Me.Label2_37)
        Me.Frame8.Controls.Add(Me.Label2_36)
        Me.Frame8.Controls.Add(Me.Label2_35)
        Me.Frame8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Frame8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame8.Location = New System.Drawing.Point(8, 279)
        Me.Frame8.Name = "Frame8"
        Me.Frame8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame8.Size = New System.Drawing.Size(406, 291)
        Me.Frame8.TabIndex = 75
        Me.Frame8.TabStop = False
        Me.Frame8.Text = "Frame / insulation parameters"
        '
        'TxtRizol
        '
        Me.TxtRizol.AcceptsReturn = True
        Me.TxtRizol.BackColor = System.Drawing.SystemColors.Window
        Me.TxtRizol.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtRizol.Enabled = False
        Me.TxtRizol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TxtRizol.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtRizol.Location = New System.Drawing.Point(295, 128)
        Me.TxtRizol.MaxLength = 0
        Me.TxtRizol.Name = "TxtRizol"
        Me.TxtRizol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtRizol.Size = New System.Drawing.Size(41, 20)
        Me.TxtRizol.TabIndex = 46
        Me.TxtRizol.Text = "0.85"
        '
        'TxtLambdaIz
        '
        Me.TxtLambdaIz.AcceptsReturn = True
        Me.TxtLambdaIz.BackColor = System.Drawing.SystemColors.Window
        Me.TxtLambdaIz.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtLambdaIz.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TxtLambdaIz.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtLambdaIz.Location = New System.Drawing.Point(295, 96)
        Me.TxtLambdaIz.MaxLength = 0
        Me.TxtLambdaIz.Name = "TxtLambdaIz"
        Me.TxtLambdaIz.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtLambdaIz.Size = New System.Drawing.Size(41, 20)
        Me.TxtLambdaIz.TabIndex = 45
        Me.TxtLambdaIz.Text = "0.035"
        '
        'TxtEramue
        '
        Me.TxtEramue.AcceptsReturn = True
        Me.TxtEramue.BackColor = System.Drawing.SystemColors.Window
        Me.TxtEramue.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtEramue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TxtEramue.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtEramue.Location = New System.Drawing.Point(295, 162)
        Me.TxtEramue.MaxLength = 0
        Me.TxtEramue.Name = "TxtEramue"
        Me.TxtEramue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtEramue.Size = New System.Drawing.Size(41, 20)
        Me.TxtEramue.TabIndex = 43
        Me.TxtEramue.Text = "0.5"
        '
        'TxtEizol
        '
        Me.TxtEizol.AcceptsReturn = True
        Me.TxtEizol.BackColor = System.Drawing.SystemColors.Window
        Me.TxtEizol.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtEizol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TxtEizol.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtEizol.Location = New System.Drawing.Point(295, 196)
        Me.TxtEizol.MaxLength = 0
        Me.TxtEizol.Name = "TxtEizol"
        Me.TxtEizol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtEizol.Size = New System.Drawing.Size(41, 20)
        Me.TxtEizol.TabIndex = 42
        Me.TxtEizol.Text = "0.5"
        '
        'Txtdiz
        '
        Me.Txtdiz.AcceptsReturn = True
        Me.Txtdiz.BackColor = System.Drawing.SystemColors.Window
        Me.Txtdiz.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Txtdiz.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Txtdiz.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txtdiz.Location = New System.Drawing.Point(295, 64)
        Me.Txtdiz.MaxLength = 0
        Me.Txtdiz.Name = "Txtdiz"
        Me.Txtdiz.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txtdiz.Size = New System.Drawing.Size(41, 20)
        Me.Txtdiz.TabIndex = 44
        Me.Txtdiz.Text = "50"
        '
        'CmbMatIzolace
        '
        Me.CmbMatIzolace.BackColor = System.Drawing.SystemColors.Window
        Me.CmbMatIzolace.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbMatIzolace.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CmbMatIzolace.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbMatIzolace.Items.AddRange(New Object() {"Polyurethane", "Mineral wool", "Own ..."})
        Me.CmbMatIzolace.Location = New System.Drawing.Point(265, 32)
        Me.CmbMatIzolace.Name = "CmbMatIzolace"
        Me.CmbMatIzolace.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbMatIzolace.Size = New System.Drawing.Size(89, 21)
        Me.CmbMatIzolace.TabIndex = 47
        Me.CmbMatIzolace.Text = "Polyurethane"
        '
        'Label1_45
        '
        Me.Label1_45.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1_45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_45.Location = New System.Drawing.Point(24, 128)
        Me.Label1_45.Name = "Label1_45"
        Me.Label1_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_45.Size = New System.Drawing.Size(169, 17)
        Me.Label1_45.TabIndex = 224
        Me.Label1_45.Text = "Thermal resistance"
        '
        'Label1_44
        '
        Me.Label1_44.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1_44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_44.Location = New System.Drawing.Point(24, 96)
        Me.Label1_44.Name = "Label1_44"
        Me.Label1_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_44.Size = New System.Drawing.Size(169, 17)
        Me.Label1_44.TabIndex = 223
        Me.Label1_44.Text = "Thermal conductivity"
        '
        'Label1_43
        '
        Me.Label1_43.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1_43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_43.Location = New System.Drawing.Point(24, 32)
        Me.Label1_43.Name = "Label1_43"
        Me.Label1_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_43.Size = New System.Drawing.Size(169, 17)
        Me.Label1_43.TabIndex = 222
        Me.Label1_43.Text = "Material"
        '
        'Label1_42
        '
        Me.Label1_42.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1_42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_42.Location = New System.Drawing.Point(24, 196)
        Me.Label1_42.Name = "Label1_42"
        Me.Label1_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_42.Size = New System.Drawing.Size(199, 17)
        Me.Label1_42.TabIndex = 221
        Me.Label1_42.Text = "Internal frame surface emissivity"
        '
        'Label1_41
        '
        Me.Label1_41.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1_41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_41.Location = New System.Drawing.Point(24, 162)
        Me.Label1_41.Name = "Label1_41"
        Me.Label1_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_41.Size = New System.Drawing.Size(199, 17)
        Me.Label1_41.TabIndex = 220
        Me.Label1_41.Text = "External frame surface emissivity"
        '
        'Label1_40
        '
        Me.Label1_40.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1_40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_40.Location = New System.Drawing.Point(24, 64)
        Me.Label1_40.Name = "Label1_40"
        Me.Label1_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_40.Size = New System.Drawing.Size(169, 17)
        Me.Label1_40.TabIndex = 219
        Me.Label1_40.Text = "Thickness"
        '
        'Label2_42
        '
        Me.Label2_42.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_42.Location = New System.Drawing.Point(343, 128)
        Me.Label2_42.Name = "Label2_42"
        Me.Label2_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_42.Size = New System.Drawing.Size(49, 17)
        Me.Label2_42.TabIndex = 172
        Me.Label2_42.Text = "m2K/W"
        '
        'Label3_32
        '
        Me.Label3_32.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_32.Location = New System.Drawing.Point(258, 165)
        Me.Label3_32.Name = "Label3_32"
        Me.Label3_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_32.Size = New System.Drawing.Size(33, 17)
        Me.Label3_32.TabIndex = 171
        Me.Label3_32.Text = "f,z1"
        '
        'Label3_31
        '
        Me.Label3_31.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_31.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label3_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_31.Location = New System.Drawing.Point(248, 162)
        Me.Label3_31.Name = "Label3_31"
        Me.Label3_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_31.Size = New System.Drawing.Size(25, 17)
        Me.Label3_31.TabIndex = 170
        Me.Label3_31.Text = "e"
        '
        'Label3_29
        '
        Me.Label3_29.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_29.Location = New System.Drawing.Point(259, 199)
        Me.Label3_29.Name = "Label3_29"
        Me.Label3_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_29.Size = New System.Drawing.Size(25, 17)
        Me.Label3_29.TabIndex = 168
        Me.Label3_29.Text = "f,z2"
        '
        'Label3_28
        '
        Me.Label3_28.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_28.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label3_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_28.Location = New System.Drawing.Point(248, 196)
        Me.Label3_28.Name = "Label3_28"
        Me.Label3_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_28.Size = New System.Drawing.Size(25, 17)
        Me.Label3_28.TabIndex = 167
        Me.Label3_28.Text = "e"
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.SystemColors.Control
        Me.Label61.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label61.Location = New System.Drawing.Point(259, 67)
        Me.Label61.Name = "Label61"
        Me.Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label61.Size = New System.Drawing.Size(25, 17)
        Me.Label61.TabIndex = 166
        Me.Label61.Text = "fr"
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.SystemColors.Control
        Me.Label62.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label62.Location = New System.Drawing.Point(260, 131)
        Me.Label62.Name = "Label62"
        Me.Label62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label62.Size = New System.Drawing.Size(25, 17)
        Me.Label62.TabIndex = 166
        Me.Label62.Text = "fr"
        '
        'Label3_27
        '
        Me.Label3_27.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_27.Location = New System.Drawing.Point(259, 98)
        Me.Label3_27.Name = "Label3_27"
        Me.Label3_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_27.Size = New System.Drawing.Size(25, 17)
        Me.Label3_27.TabIndex = 166
        Me.Label3_27.Text = "fr"
        '
        'Label3_26
        '
        Me.Label3_26.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_26.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label3_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_26.Location = New System.Drawing.Point(248, 96)
        Me.Label3_26.Name = "Label3_26"
        Me.Label3_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_26.Size = New System.Drawing.Size(25, 17)
        Me.Label3_26.TabIndex = 165
        Me.Label3_26.Text = "l"
        '
        'Label3_25
        '
        Me.Label3_25.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_25.Location = New System.Drawing.Point(248, 128)
        Me.Label3_25.Name = "Label3_25"
        Me.Label3_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_25.Size = New System.Drawing.Size(41, 17)
        Me.Label3_25.TabIndex = 164
        Me.Label3_25.Text = "R"
        '
        'Label3_24
        '
        Me.Label3_24.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_24.Location = New System.Drawing.Point(248, 64)
        Me.Label3_24.Name = "Label3_24"
        Me.Label3_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_24.Size = New System.Drawing.Size(32, 17)
        Me.Label3_24.TabIndex = 163
        Me.Label3_24.Text = "d"
        '
        'Label2_38
        '
        Me.Label2_38.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_38.Location = New System.Drawing.Point(343, 96)
        Me.Label2_38.Name = "Label2_38"
        Me.Label2_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_38.Size = New System.Drawing.Size(40, 17)
        Me.Label2_38.TabIndex = 159
        Me.Label2_38.Text = "W/mK"
        '
        'Label2_37
        '
        Me.Label2_37.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_37.Location = New System.Drawing.Point(343, 64)
        Me.Label2_37.Name = "Label2_37"
        Me.Label2_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_37.Size = New System.Drawing.Size(33, 17)
        Me.Label2_37.TabIndex = 158
        Me.Label2_37.Text = "mm"
        '
        'Label2_36
        '
        Me.Label2_36.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_36.Location = New System.Drawing.Point(351, 162)
        Me.Label2_36.Name = "Label2_36"
        Me.Label2_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_36.Size = New System.Drawing.Size(33, 17)
        Me.Label2_36.TabIndex = 157
        Me.Label2_36.Text = "-"
        '
        'Label2_35
        '
        Me.Label2_35.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_35.Location = New System.Drawing.Point(351, 196)
        Me.Label2_35.Name = "Label2_35"
        Me.Label2_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_35.Size = New System.Drawing.Size(33, 17)
        Me.Label2_35.TabIndex = 156
        Me.Label2_35.Text = "-"
        '
        'Frame6
        '
        Me.Frame6.BackColor = System.Drawing.SystemColors.Control
        Me.Frame6.Controls.Add(Me.Label52)
        Me.Frame6.Controls.Add(Me.Label51)
        Me.Frame6.Controls.Add(Me.Label19)
        Me.Frame6.Controls.Add(Me.Label17)
        Me.Frame6.Controls.Add(Me.Label60)
        Me.Frame6.Controls.Add(Me.Label20)
        Me.Frame6.Controls.Add(Me.Label18)
        Me.Frame6.Controls.Add(Me.Label16)
        Me.Frame6.Controls.Add(Me.TxtRon)
        Me.Frame6.Controls.Add(Me.Label15)
        Me.Frame6.Controls.Add(Me.Label14)
        Me.Frame6.Controls.Add(Me.CmbMatSklo)
        Me.Frame6.Controls.Add(Me.Label3_40)
        Me.Frame6.Controls.Add(Me.Label3_41)
        Me.Frame6.Controls.Add(Me.Label12)
        Me.Frame6.Controls.Add(Me.Label11)
        Me.Frame6.Controls.Add(Me.Label3_39)
        Me.Frame6.Controls.Add(Me.Label10)
        Me.Frame6.Controls.Add(Me.TxtOdrazivost)
        Me.Frame6.Controls.Add(Me.TxtLambda2)
        Me.Frame6.Controls.Add(Me.TxtLambda1)
        Me.Frame6.Controls.Add(Me.TxtLambda0)
        Me.Frame6.Controls.Add(Me.Label63)
        Me.Frame6.Controls.Add(Me.TxtEzp2)
        Me.Frame6.Controls.Add(Me.TxtEzp1)
        Me.Frame6.Controls.Add(Me.TxtTaun)
        Me.Frame6.Controls.Add(Me.Txtdskla)
        Me.Frame6.Controls.Add(Me.Frame10)
        Me.Frame6.Controls.Add(Me.Label1_39)
        Me.Frame6.Controls.Add(Me.Label1_38)
        Me.Frame6.Controls.Add(Me.Label1_37)
        Me.Frame6.Controls.Add(Me.Label1_36)
        Me.Frame6.Controls.Add(Me.Label1_30)
        Me.Frame6.Controls.Add(Me.Label3_38)
        Me.Frame6.Controls.Add(Me.Label3_37)
        Me.Frame6.Controls.Add(Me.Label3_36)
        Me.Frame6.Controls.Add(Me.Label3_35)
        Me.Frame6.Controls.Add(Me.Label3_34)
        Me.Frame6.Controls.Add(Me.Label3_33)
        Me.Frame6.Controls.Add(Me.Label3_30)
        Me.Frame6.Controls.Add(Me.Label2_41)
        Me.Frame6.Controls.Add(Me.Label2_40)
        Me.Frame6.Controls.Add(Me.Label2_39)
        Me.Frame6.Controls.Add(Me.Label2_34)
        Me.Frame6.Controls.Add(Me.Label2_33)
        Me.Frame6.Controls.Add(Me.Label2_32)
        Me.Frame6.Controls.Add(Me.Label2_31)
        Me.Frame6.Controls.Add(Me.Label2_30)
        Me.Frame6.Controls.Add(Me.Label49)
        Me.Frame6.Controls.Add(Me.Label48)
        Me.Frame6.Controls.Add(Me.Label53)
        Me.Frame6.Controls.Add(Me.Label46)
        Me.Frame6.Controls.Add(Me.Label50)
        Me.Frame6.Controls.Add(Me.Label47)
        Me.Frame6.Controls.Add(Me.Label45)
        Me.Frame6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Frame6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame6.Location = New System.Drawing.Point(8, 16)
        Me.Frame6.Name = "Frame6"
        Me.Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame6.Size = New System.Drawing.Size(712, 257)
        Me.Frame6.TabIndex = 71
        Me.Frame6.TabStop = False
        Me.Frame6.Text = "Glazing parameters"
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.SystemColors.Control
        Me.Label52.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label52.Location = New System.Drawing.Point(682, 203)
        Me.Label52.Name = "Label52"
        Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label52.Size = New System.Drawing.Size(10, 17)
        Me.Label52.TabIndex = 179
        Me.Label52.Text = "3"
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.SystemColors.Control
        Me.Label51.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.Location = New System.Drawing.Point(682, 171)
        Me.Label51.Name = "Label51"
        Me.Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label51.Size = New System.Drawing.Size(10, 17)
        Me.Label51.TabIndex = 179
        Me.Label51.Text = "2"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label19.Location = New System.Drawing.Point(248, 127)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(12, 13)
        Me.Label19.TabIndex = 228
        Me.Label19.Text = "r"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(344, 128)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(10, 13)
        Me.Label17.TabIndex = 227
        Me.Label17.Text = "-"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label60.Location = New System.Drawing.Point(258, 69)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(15, 13)
        Me.Label60.TabIndex = 226
        Me.Label60.Text = "gl"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label20.Location = New System.Drawing.Point(256, 132)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(13, 13)
        Me.Label20.TabIndex = 226
        Me.Label20.Text = "n"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label18.Location = New System.Drawing.Point(256, 100)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(13, 13)
        Me.Label18.TabIndex = 226
        Me.Label18.Text = "n"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(256, 164)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(13, 13)
        Me.Label16.TabIndex = 226
        Me.Label16.Text = "d"
        '
        'TxtRon
        '
        Me.TxtRon.Location = New System.Drawing.Point(296, 128)
        Me.TxtRon.Name = "TxtRon"
        Me.TxtRon.Size = New System.Drawing.Size(40, 20)
        Me.TxtRon.TabIndex = 225
        Me.TxtRon.Text = "0.06"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(24, 128)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(121, 13)
        Me.Label15.TabIndex = 224
        Me.Label15.Text = "Normal solar reflectance"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(24, 32)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(44, 13)
        Me.Label14.TabIndex = 223
        Me.Label14.Text = "Material"
        '
        'CmbMatSklo
        '
        Me.CmbMatSklo.FormattingEnabled = True
        Me.CmbMatSklo.Items.AddRange(New Object() {"Glass"})
        Me.CmbMatSklo.Location = New System.Drawing.Point(265, 32)
        Me.CmbMatSklo.Name = "CmbMatSklo"
        Me.CmbMatSklo.Size = New System.Drawing.Size(89, 21)
        Me.CmbMatSklo.TabIndex = 222
        Me.CmbMatSklo.Text = "Glass"
        '
        'Label3_40
        '
        Me.Label3_40.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_40.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_40.Location = New System.Drawing.Point(557, 178)
        Me.Label3_40.Name = "Label3_40"
        Me.Label3_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_40.Size = New System.Drawing.Size(16, 17)
        Me.Label3_40.TabIndex = 180
        Me.Label3_40.Text = "1"
        '
        'Label3_41
        '
        Me.Label3_41.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_41.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_41.Location = New System.Drawing.Point(557, 211)
        Me.Label3_41.Name = "Label3_41"
        Me.Label3_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_41.Size = New System.Drawing.Size(16, 17)
        Me.Label3_41.TabIndex = 181
        Me.Label3_41.Text = "2"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(548, 208)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(16, 17)
        Me.Label12.TabIndex = 221
        Me.Label12.Text = "l"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(548, 176)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(16, 17)
        Me.Label11.TabIndex = 220
        Me.Label11.Text = "l"
        '
        'Label3_39
        '
        Me.Label3_39.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_39.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_39.Location = New System.Drawing.Point(419, 180)
        Me.Label3_39.Name = "Label3_39"
        Me.Label3_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_39.Size = New System.Drawing.Size(10, 17)
        Me.Label3_39.TabIndex = 179
        Me.Label3_39.Text = "0"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(548, 144)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(16, 17)
        Me.Label10.TabIndex = 219
        Me.Label10.Text = "l"
        '
        'TxtOdrazivost
        '
        Me.TxtOdrazivost.AcceptsReturn = True
        Me.TxtOdrazivost.BackColor = System.Drawing.SystemColors.Window
        Me.TxtOdrazivost.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtOdrazivost.Enabled = False
        Me.TxtOdrazivost.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TxtOdrazivost.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtOdrazivost.Location = New System.Drawing.Point(296, 160)
        Me.TxtOdrazivost.MaxLength = 0
        Me.TxtOdrazivost.Name = "TxtOdrazivost"
        Me.TxtOdrazivost.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtOdrazivost.Size = New System.Drawing.Size(41, 20)
        Me.TxtOdrazivost.TabIndex = 35
        '
        'TxtLambda2
        '
        Me.TxtLambda2.AcceptsReturn = True
        Me.TxtLambda2.BackColor = System.Drawing.SystemColors.Window
        Me.TxtLambda2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtLambda2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TxtLambda2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtLambda2.Location = New System.Drawing.Point(600, 208)
        Me.TxtLambda2.MaxLength = 0
        Me.TxtLambda2.Name = "TxtLambda2"
        Me.TxtLambda2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtLambda2.Size = New System.Drawing.Size(41, 20)
        Me.TxtLambda2.TabIndex = 41
        Me.TxtLambda2.Text = "0"
        '
        'TxtLambda1
        '
        Me.TxtLambda1.AcceptsReturn = True
        Me.TxtLambda1.BackColor = System.Drawing.SystemColors.Window
        Me.TxtLambda1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtLambda1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TxtLambda1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtLambda1.Location = New System.Drawing.Point(600, 176)
        Me.TxtLambda1.MaxLength = 0
        Me.TxtLambda1.Name = "TxtLambda1"
        Me.TxtLambda1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtLambda1.Size = New System.Drawing.Size(41, 20)
        Me.TxtLambda1.TabIndex = 40
        Me.TxtLambda1.Text = "0"
        '
        'TxtLambda0
        '
        Me.TxtLambda0.AcceptsReturn = True
        Me.TxtLambda0.BackColor = System.Drawing.SystemColors.Window
        Me.TxtLambda0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtLambda0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TxtLambda0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtLambda0.Location = New System.Drawing.Point(600, 144)
        Me.TxtLambda0.MaxLength = 0
        Me.TxtLambda0.Name = "TxtLambda0"
        Me.TxtLambda0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtLambda0.Size = New System.Drawing.Size(41, 20)
        Me.TxtLambda0.TabIndex = 39
        Me.TxtLambda0.Text = "0.8"
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.SystemColors.Control
        Me.Label63.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label63.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label63.Location = New System.Drawing.Point(548, 144)
        Me.Label63.Name = "Label63"
        Me.Label63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label63.Size = New System.Drawing.Size(32, 17)
        Me.Label63.TabIndex = 163
        Me.Label63.Text = "R"
        '
        'TxtEzp2
        '
        Me.TxtEzp2.AcceptsReturn = True
        Me.TxtEzp2.BackColor = System.Drawing.SystemColors.Window
        Me.TxtEzp2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtEzp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TxtEzp2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtEzp2.Location = New System.Drawing.Point(296, 224)
        Me.TxtEzp2.MaxLength = 0
        Me.TxtEzp2.Name = "TxtEzp2"
        Me.TxtEzp2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtEzp2.Size = New System.Drawing.Size(41, 20)
        Me.TxtEzp2.TabIndex = 37
        Me.TxtEzp2.Text = "0.85"
        '
        'TxtEzp1
        '
        Me.TxtEzp1.AcceptsReturn = True
        Me.TxtEzp1.BackColor = System.Drawing.SystemColors.Window
        Me.TxtEzp1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtEzp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TxtEzp1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtEzp1.Location = New System.Drawing.Point(296, 192)
        Me.TxtEzp1.MaxLength = 0
        Me.TxtEzp1.Name = "TxtEzp1"
        Me.TxtEzp1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtEzp1.Size = New System.Drawing.Size(41, 20)
        Me.TxtEzp1.TabIndex = 36
        Me.TxtEzp1.Text = "0.85"
        '
        'TxtTaun
        '
        Me.TxtTaun.AcceptsReturn = True
        Me.TxtTaun.BackColor = System.Drawing.SystemColors.Window
        Me.TxtTaun.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtTaun.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TxtTaun.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtTaun.Location = New System.Drawing.Point(296, 96)
        Me.TxtTaun.MaxLength = 0
        Me.TxtTaun.Name = "TxtTaun"
        Me.TxtTaun.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtTaun.Size = New System.Drawing.Size(41, 20)
        Me.TxtTaun.TabIndex = 34
        Me.TxtTaun.Text = "0.92"
        '
        'Txtdskla
        '
        Me.Txtdskla.AcceptsReturn = True
        Me.Txtdskla.BackColor = System.Drawing.SystemColors.Window
        Me.Txtdskla.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Txtdskla.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Txtdskla.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txtdskla.Location = New System.Drawing.Point(296, 64)
        Me.Txtdskla.MaxLength = 0
        Me.Txtdskla.Name = "Txtdskla"
        Me.Txtdskla.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txtdskla.Size = New System.Drawing.Size(41, 20)
        Me.Txtdskla.TabIndex = 33
        Me.Txtdskla.Text = "4"
        '
        'Frame10
        '
        Me.Frame10.BackColor = System.Drawing.SystemColors.Control
        Me.Frame10.Controls.Add(Me.Option4)
        Me.Frame10.Controls.Add(Me.Option3)
        Me.Frame10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Frame10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame10.Location = New System.Drawing.Point(392, 24)
        Me.Frame10.Name = "Frame10"
        Me.Frame10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame10.Size = New System.Drawing.Size(304, 97)
        Me.Frame10.TabIndex = 78
        Me.Frame10.TabStop = False
        Me.Frame10.Text = "Thermal properties"
        '
        'Option4
        '
        Me.Option4.BackColor = System.Drawing.SystemColors.Control
        Me.Option4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Option4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option4.Location = New System.Drawing.Point(16, 56)
        Me.Option4.Name = "Option4"
        Me.Option4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option4.Size = New System.Drawing.Size(177, 25)
        Me.Option4.TabIndex = 79
        Me.Option4.TabStop = True
        Me.Option4.Text = "Thermal resistance"
        Me.Option4.UseVisualStyleBackColor = False
        '
        'Option3
        '
        Me.Option3.BackColor = System.Drawing.SystemColors.Control
        Me.Option3.Checked = True
        Me.Option3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Option3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option3.Location = New System.Drawing.Point(16, 24)
        Me.Option3.Name = "Option3"
        Me.Option3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option3.Size = New System.Drawing.Size(225, 25)
        Me.Option3.TabIndex = 38
        Me.Option3.TabStop = True
        Me.Option3.Text = "Thermal conductivity"
        Me.Option3.UseVisualStyleBackColor = False
        '
        'Label1_39
        '
        Me.Label1_39.BackColor = System.Drawing.SystemColors.Control
    End Sub
#End Region
End Class
