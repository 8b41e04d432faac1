Partial Public Class Kolektor
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Kolektor))
        ' Label1_39
        Me.Label1_39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1_39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_39.Location = New System.Drawing.Point(24, 224)
        Me.Label1_39.Name = "Label1_39"
        Me.Label1_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_39.Size = New System.Drawing.Size(209, 17)
        Me.Label1_39.TabIndex = 218
        Me.Label1_39.Text = "Internal surface emissivity"
        ' Label1_38
        Me.Label1_38.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1_38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_38.Location = New System.Drawing.Point(24, 192)
        Me.Label1_38.Name = "Label1_38"
        Me.Label1_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_38.Size = New System.Drawing.Size(209, 17)
        Me.Label1_38.TabIndex = 217
        Me.Label1_38.Text = "External surface emissivity"
        ' Label1_37
        Me.Label1_37.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1_37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_37.Location = New System.Drawing.Point(24, 160)
        Me.Label1_37.Name = "Label1_37"
        Me.Label1_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_37.Size = New System.Drawing.Size(208, 17)
        Me.Label1_37.TabIndex = 216
        Me.Label1_37.Text = "Diffuse solar reflectance"
        ' Label1_36
        Me.Label1_36.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1_36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_36.Location = New System.Drawing.Point(24, 96)
        Me.Label1_36.Name = "Label1_36"
        Me.Label1_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_36.Size = New System.Drawing.Size(225, 17)
        Me.Label1_36.TabIndex = 215
        Me.Label1_36.Text = "Normal solar transmittance"
        ' Label1_30
        Me.Label1_30.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_30.Location = New System.Drawing.Point(24, 64)
        Me.Label1_30.Name = "Label1_30"
        Me.Label1_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_30.Size = New System.Drawing.Size(169, 17)
        Me.Label1_30.TabIndex = 214
        Me.Label1_30.Text = "Thickness"
        ' Label3_38
        Me.Label3_38.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_38.Location = New System.Drawing.Point(256, 227)
        Me.Label3_38.Name = "Label3_38"
        Me.Label3_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_38.Size = New System.Drawing.Size(29, 17)
        Me.Label3_38.TabIndex = 178
        Me.Label3_38.Text = "p2"
        ' Label3_37
        Me.Label3_37.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_37.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label3_37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_37.Location = New System.Drawing.Point(248, 224)
        Me.Label3_37.Name = "Label3_37"
        Me.Label3_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_37.Size = New System.Drawing.Size(25, 17)
        Me.Label3_37.TabIndex = 177
        Me.Label3_37.Text = "e"
        ' Label3_36
        Me.Label3_36.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_36.Location = New System.Drawing.Point(256, 195)
        Me.Label3_36.Name = "Label3_36"
        Me.Label3_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_36.Size = New System.Drawing.Size(29, 17)
        Me.Label3_36.TabIndex = 176
        Me.Label3_36.Text = "p1"
        ' Label3_35
        Me.Label3_35.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_35.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label3_35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_35.Location = New System.Drawing.Point(248, 192)
        Me.Label3_35.Name = "Label3_35"
        Me.Label3_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_35.Size = New System.Drawing.Size(25, 17)
        Me.Label3_35.TabIndex = 175
        Me.Label3_35.Text = "e"
        ' Label3_34
        Me.Label3_34.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_34.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label3_34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_34.Location = New System.Drawing.Point(248, 160)
        Me.Label3_34.Name = "Label3_34"
        Me.Label3_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_34.Size = New System.Drawing.Size(25, 17)
        Me.Label3_34.TabIndex = 174
        Me.Label3_34.Text = "r"
        ' Label3_33
        Me.Label3_33.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_33.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label3_33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_33.Location = New System.Drawing.Point(248, 96)
        Me.Label3_33.Name = "Label3_33"
        Me.Label3_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_33.Size = New System.Drawing.Size(25, 17)
        Me.Label3_33.TabIndex = 173
        Me.Label3_33.Text = "t"
        ' Label3_30
        Me.Label3_30.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_30.Location = New System.Drawing.Point(248, 64)
        Me.Label3_30.Name = "Label3_30"
        Me.Label3_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_30.Size = New System.Drawing.Size(25, 17)
        Me.Label3_30.TabIndex = 169
        Me.Label3_30.Text = "d zas"
        ' Label2_41
        Me.Label2_41.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_41.Location = New System.Drawing.Point(648, 208)
        Me.Label2_41.Name = "Label2_41"
        Me.Label2_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_41.Size = New System.Drawing.Size(38, 17)
        Me.Label2_41.TabIndex = 162
        Me.Label2_41.Text = "W/mK"
        ' Label2_40
        Me.Label2_40.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_40.Location = New System.Drawing.Point(648, 176)
        Me.Label2_40.Name = "Label2_40"
        Me.Label2_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_40.Size = New System.Drawing.Size(38, 17)
        Me.Label2_40.TabIndex = 161
        Me.Label2_40.Text = "W/mK"
        ' Label2_39
        Me.Label2_39.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_39.Location = New System.Drawing.Point(648, 144)
        Me.Label2_39.Name = "Label2_39"
        Me.Label2_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_39.Size = New System.Drawing.Size(48, 17)
        Me.Label2_39.TabIndex = 160
        Me.Label2_39.Text = "W/mK"
        ' Label2_34
        Me.Label2_34.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_34.Location = New System.Drawing.Point(344, 224)
        Me.Label2_34.Name = "Label2_34"
        Me.Label2_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_34.Size = New System.Drawing.Size(33, 17)
        Me.Label2_34.TabIndex = 155
        Me.Label2_34.Text = "-"
        ' Label2_33
        Me.Label2_33.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_33.Location = New System.Drawing.Point(344, 192)
        Me.Label2_33.Name = "Label2_33"
        Me.Label2_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_33.Size = New System.Drawing.Size(33, 17)
        Me.Label2_33.TabIndex = 154
        Me.Label2_33.Text = "-"
        ' Label2_32
        Me.Label2_32.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_32.Location = New System.Drawing.Point(344, 160)
        Me.Label2_32.Name = "Label2_32"
        Me.Label2_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_32.Size = New System.Drawing.Size(33, 17)
        Me.Label2_32.TabIndex = 153
        Me.Label2_32.Text = "-"
        ' Label2_31
        Me.Label2_31.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_31.Location = New System.Drawing.Point(344, 96)
        Me.Label2_31.Name = "Label2_31"
        Me.Label2_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_31.Size = New System.Drawing.Size(33, 17)
        Me.Label2_31.TabIndex = 152
        Me.Label2_31.Text = "-"
        ' Label2_30
        Me.Label2_30.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_30.Location = New System.Drawing.Point(344, 64)
        Me.Label2_30.Name = "Label2_30"
        Me.Label2_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_30.Size = New System.Drawing.Size(33, 17)
        Me.Label2_30.TabIndex = 151
        Me.Label2_30.Text = "mm"
        ' Label49
        Me.Label49.BackColor = System.Drawing.SystemColors.Control
        Me.Label49.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.Location = New System.Drawing.Point(493, 177)
        Me.Label49.Name = "Label49"
        Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label49.Size = New System.Drawing.Size(10, 17)
        Me.Label49.TabIndex = 71
        Me.Label49.Text = "t"
        ' Label48
        Me.Label48.BackColor = System.Drawing.SystemColors.Control
        Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Location = New System.Drawing.Point(455, 177)
        Me.Label48.Name = "Label48"
        Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label48.Size = New System.Drawing.Size(12, 15)
        Me.Label48.TabIndex = 71
        Me.Label48.Text = "t"
        ' Label53
        Me.Label53.BackColor = System.Drawing.SystemColors.Control
        Me.Label53.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label53.Location = New System.Drawing.Point(392, 144)
        Me.Label53.Name = "Label53"
        Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label53.Size = New System.Drawing.Size(153, 32)
        Me.Label53.TabIndex = 71
        Me.Label53.Text = "Thermal conductivity (polynomic)"
        ' Label46
        Me.Label46.BackColor = System.Drawing.SystemColors.Control
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(446, 180)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(10, 17)
        Me.Label46.TabIndex = 179
        Me.Label46.Text = "1"
        ' Label50
        Me.Label50.BackColor = System.Drawing.SystemColors.Control
        Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.Location = New System.Drawing.Point(502, 174)
        Me.Label50.Name = "Label50"
        Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label50.Size = New System.Drawing.Size(16, 17)
        Me.Label50.TabIndex = 179
        Me.Label50.Text = "2"
        ' Label47
        Me.Label47.BackColor = System.Drawing.SystemColors.Control
        Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Location = New System.Drawing.Point(485, 180)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(10, 17)
        Me.Label47.TabIndex = 179
        Me.Label47.Text = "2"
        ' Label45
        Me.Label45.BackColor = System.Drawing.SystemColors.Control
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(392, 177)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(153, 20)
        Me.Label45.TabIndex = 71
        Me.Label45.Text = "l = l    +  l       +  l"
        ' TabPage4
        Me.TabPage4.Controls.Add(Me.Label34)
        Me.TabPage4.Controls.Add(Me.Label31)
        Me.TabPage4.Controls.Add(Me.Label30)
        Me.TabPage4.Controls.Add(Me.Label33)
        Me.TabPage4.Controls.Add(Me.Label22)
        Me.TabPage4.Controls.Add(Me.Label32)
        Me.TabPage4.Controls.Add(Me.Label21)
        Me.TabPage4.Controls.Add(Me.GroupBox3)
        Me.TabPage4.Controls.Add(Me.btnVypocet)
        Me.TabPage4.Controls.Add(Me.LblTout)
        Me.TabPage4.Controls.Add(Me.LblTin)
        Me.TabPage4.Controls.Add(Me.LblTa1)
        Me.TabPage4.Controls.Add(Me.Picture8)
        Me.TabPage4.Controls.Add(Me.Frame11)
        Me.TabPage4.Controls.Add(Me.Frame9)
        Me.TabPage4.Controls.Add(Me.Label3_84)
        Me.TabPage4.Controls.Add(Me.Label3_49)
        Me.TabPage4.Controls.Add(Me.Label3_45)
        Me.TabPage4.Controls.Add(Me.Frame17)
        Me.TabPage4.Controls.Add(Me.Frame20)
        Me.TabPage4.Controls.Add(Me.Frame18)
        Me.TabPage4.Controls.Add(Me.Frame16)
        Me.TabPage4.Controls.Add(Me.Frame15)
        Me.TabPage4.Controls.Add(Me.Frame19)
        Me.TabPage4.Controls.Add(Me.Frame13)
        Me.TabPage4.Controls.Add(Me.Frame14)
        Me.TabPage4.Controls.Add(Me.PictureBox4)
        Me.TabPage4.Controls.Add(Me.Label3_42)
        Me.TabPage4.Controls.Add(Me.Label2_56)
        Me.TabPage4.Controls.Add(Me.Label2_60)
        Me.TabPage4.Controls.Add(Me.Label2_58)
        Me.TabPage4.Controls.Add(Me.Label2_57)
        Me.TabPage4.Controls.Add(Me.Label2_55)
        Me.TabPage4.Controls.Add(Me.Label2_54)
        Me.TabPage4.Controls.Add(Me.TxtTm)
        Me.TabPage4.Controls.Add(Me.TxtTabs)
        Me.TabPage4.Controls.Add(Me.TxtFR)
        Me.TabPage4.Controls.Add(Me.TxtFscarou)
        Me.TabPage4.Controls.Add(Me.TxtTp2)
        Me.TabPage4.Controls.Add(Me.TxtTp1)
        Me.TabPage4.Controls.Add(Me.TxtTz2)
        Me.TabPage4.Controls.Add(Me.TxtTz1)
        Me.TabPage4.Controls.Add(Me.LblTa2)
        Me.TabPage4.Controls.Add(Me.Label2_61)
        Me.TabPage4.Controls.Add(Me.Label2_59)
        Me.TabPage4.Controls.Add(Me.Label3_53)
        Me.TabPage4.Controls.Add(Me.Label3_52)
        Me.TabPage4.Controls.Add(Me.Label3_51)
        Me.TabPage4.Controls.Add(Me.Label67)
        Me.TabPage4.Controls.Add(Me.Label65)
        Me.TabPage4.Controls.Add(Me.Label66)
        Me.TabPage4.Controls.Add(Me.Label64)
        Me.TabPage4.Controls.Add(Me.Label3_50)
        Me.TabPage4.Controls.Add(Me.Label3_43)
        Me.TabPage4.Controls.Add(Me.Label3_46)
        Me.TabPage4.Controls.Add(Me.Label3_44)
        Me.TabPage4.Controls.Add(Me.PictureBox5)
        Me.TabPage4.Controls.Add(Me.PictureBox7)
        Me.TabPage4.Controls.Add(Me.LblTstag)
        Me.TabPage4.Controls.Add(Me.Label3)
        Me.TabPage4.Controls.Add(Me.Label4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(728, 606)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Calculation"
        Me.TabPage4.UseVisualStyleBackColor = True
        ' Label34
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label34.Location = New System.Drawing.Point(285, 104)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(11, 9)
        Me.Label34.TabIndex = 345
        Me.Label34.Text = "R"
        ' Label31
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(280, 97)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(25, 13)
        Me.Label31.TabIndex = 345
        Me.Label31.Text = "F  ="
        ' Label30
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(280, 75)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(25, 13)
        Me.Label30.TabIndex = 344
        Me.Label30.Text = "F´ ="
        ' Label33
        Me.Label33.BackColor = System.Drawing.SystemColors.Control
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(397, 41)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(22, 17)
        Me.Label33.TabIndex = 343
        Me.Label33.Text = "°C"
        ' Label22
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(400, 400)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(22, 17)
        Me.Label22.TabIndex = 343
        Me.Label22.Text = "°C"
        ' Label32
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(320, 41)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(34, 17)
        Me.Label32.TabIndex = 342
        Me.Label32.Text = "tout ="
        ' Label21
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(320, 400)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(34, 17)
        Me.Label21.TabIndex = 342
        Me.Label21.Text = "tin ="
        ' GroupBox3
        Me.GroupBox3.Controls.Add(Me.RdbVypocet2)
        Me.GroupBox3.Controls.Add(Me.RdbVypocet1)
        Me.GroupBox3.Location = New System.Drawing.Point(464, 432)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(232, 96)
        Me.GroupBox3.TabIndex = 341
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Calculation"
        ' RdbVypocet2
        Me.RdbVypocet2.Checked = True
        Me.RdbVypocet2.Location = New System.Drawing.Point(16, 56)
        Me.RdbVypocet2.Name = "RdbVypocet2"
        Me.RdbVypocet2.Size = New System.Drawing.Size(200, 24)
        Me.RdbVypocet2.TabIndex = 1
        Me.RdbVypocet2.TabStop = True
        Me.RdbVypocet2.Text = "Efficiency curve calculation"
        ' RdbVypocet1
        Me.RdbVypocet1.Location = New System.Drawing.Point(16, 24)
        Me.RdbVypocet1.Name = "RdbVypocet1"
        Me.RdbVypocet1.Size = New System.Drawing.Size(200, 24)
        Me.RdbVypocet1.TabIndex = 0
        Me.RdbVypocet1.Text = "For given tin"
        ' btnVypocet
        Me.btnVypocet.Location = New System.Drawing.Point(616, 544)
        Me.btnVypocet.Name = "btnVypocet"
        Me.btnVypocet.Size = New System.Drawing.Size(80, 24)
        Me.btnVypocet.TabIndex = 340
        Me.btnVypocet.Text = "Calculate"
        ' LblTout
        Me.LblTout.BackColor = System.Drawing.SystemColors.Control
        Me.LblTout.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblTout.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LblTout.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblTout.Location = New System.Drawing.Point(359, 41)
        Me.LblTout.Name = "LblTout"
        Me.LblTout.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblTout.Size = New System.Drawing.Size(38, 17)
        Me.LblTout.TabIndex = 339
        Me.LblTout.Text = "??"
        ' LblTin
        Me.LblTin.BackColor = System.Drawing.SystemColors.Control
        Me.LblTin.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblTin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LblTin.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblTin.Location = New System.Drawing.Point(360, 400)
        Me.LblTin.Name = "LblTin"
        Me.LblTin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblTin.Size = New System.Drawing.Size(32, 17)
        Me.LblTin.TabIndex = 339
        Me.LblTin.Text = "??"
        ' LblTa1
        Me.LblTa1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LblTa1.Location = New System.Drawing.Point(8, 72)
        Me.LblTa1.Name = "LblTa1"
        Me.LblTa1.Size = New System.Drawing.Size(24, 16)
        Me.LblTa1.TabIndex = 338
        Me.LblTa1.Text = "??"
        ' Picture8
        Me.Picture8.BackColor = System.Drawing.SystemColors.Control
        Me.Picture8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Picture8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture8.Image = CType(resources.GetObject("Picture8.Image"), System.Drawing.Image)
        Me.Picture8.Location = New System.Drawing.Point(525, 72)
        Me.Picture8.Name = "Picture8"
        Me.Picture8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture8.Size = New System.Drawing.Size(48, 321)
        Me.Picture8.TabIndex = 308
        Me.Picture8.TabStop = False
        ' Frame11
        Me.Frame11.BackColor = System.Drawing.SystemColors.Control
        Me.Frame11.Controls.Add(Me.TxtPocetIteraci)
        Me.Frame11.Controls.Add(Me.Label3_81)
        Me.Frame11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame11.Location = New System.Drawing.Point(288, 432)
        Me.Frame11.Name = "Frame11"
        Me.Frame11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame11.Size = New System.Drawing.Size(160, 97)
        Me.Frame11.TabIndex = 305
        Me.Frame11.TabStop = False
        Me.Frame11.Text = "Iteration"
        ' TxtPocetIteraci
        Me.TxtPocetIteraci.AcceptsReturn = True
        Me.TxtPocetIteraci.BackColor = System.Drawing.SystemColors.Window
        Me.TxtPocetIteraci.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtPocetIteraci.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPocetIteraci.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtPocetIteraci.Location = New System.Drawing.Point(112, 40)
        Me.TxtPocetIteraci.MaxLength = 0
        Me.TxtPocetIteraci.Name = "TxtPocetIteraci"
        Me.TxtPocetIteraci.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtPocetIteraci.Size = New System.Drawing.Size(32, 20)
        Me.TxtPocetIteraci.TabIndex = 243
        Me.TxtPocetIteraci.Text = "10"
        ' Label3_81
        Me.Label3_81.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_81.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_81.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_81.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_81.Location = New System.Drawing.Point(16, 40)
        Me.Label3_81.Name = "Label3_81"
        Me.Label3_81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_81.Size = New System.Drawing.Size(88, 20)
        Me.Label3_81.TabIndex = 242
        Me.Label3_81.Text = "Number of loops"
        ' Frame9
        Me.Frame9.BackColor = System.Drawing.SystemColors.Control
        Me.Frame9.Controls.Add(Me.Txthi)
        Me.Frame9.Controls.Add(Me.CmbLam)
        Me.Frame9.Controls.Add(Me.CmbTurb)
        Me.Frame9.Controls.Add(Me.Label69)
        Me.Frame9.Controls.Add(Me.Label3_79)
        Me.Frame9.Controls.Add(Me.Label3_78)
        Me.Frame9.Controls.Add(Me.LblProudeniTrubkou)
        Me.Frame9.Controls.Add(Me.Label68)
        Me.Frame9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame9.Location = New System.Drawing.Point(24, 432)
        Me.Frame9.Name = "Frame9"
        Me.Frame9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame9.Size = New System.Drawing.Size(249, 136)
        Me.Frame9.TabIndex = 304
        Me.Frame9.TabStop = False
        Me.Frame9.Text = "Forced convection in pipes"
        ' Txthi
        Me.Txthi.Location = New System.Drawing.Point(121, 92)
        Me.Txthi.Name = "Txthi"
        Me.Txthi.Size = New System.Drawing.Size(44, 20)
        Me.Txthi.TabIndex = 278
        ' CmbLam
        Me.CmbLam.BackColor = System.Drawing.SystemColors.Window
        Me.CmbLam.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbLam.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbLam.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbLam.Items.AddRange(New Object() {"Shah", "Hausen", "Kreith-Kays", "Churchil-Ozoe", "Sieder-Tate"})
        Me.CmbLam.Location = New System.Drawing.Point(120, 25)
        Me.CmbLam.Name = "CmbLam"
        Me.CmbLam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbLam.Size = New System.Drawing.Size(105, 22)
        Me.CmbLam.TabIndex = 53
        Me.CmbLam.Text = "Shah"
        ' CmbTurb
        Me.CmbTurb.BackColor = System.Drawing.SystemColors.Window
        Me.CmbTurb.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbTurb.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbTurb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbTurb.Items.AddRange(New Object() {"Colburn", "Dittus-Boelter", "Sieder-Tate", "Gnielinski", "Hausen", "Jacob"})
        Me.CmbTurb.Location = New System.Drawing.Point(120, 57)
        Me.CmbTurb.Name = "CmbTurb"
        Me.CmbTurb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbTurb.Size = New System.Drawing.Size(105, 22)
        Me.CmbTurb.TabIndex = 54
        Me.CmbTurb.Text = "Colburn"
        ' Label69
        Me.Label69.BackColor = System.Drawing.SystemColors.Control
        Me.Label69.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label69.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label69.Location = New System.Drawing.Point(181, 92)
        Me.Label69.Name = "Label69"
        Me.Label69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label69.Size = New System.Drawing.Size(41, 17)
        Me.Label69.TabIndex = 278
        Me.Label69.Text = "W/m2K"
        ' Label3_79
        Me.Label3_79.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_79.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_79.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_79.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_79.Location = New System.Drawing.Point(16, 57)
        Me.Label3_79.Name = "Label3_79"
        Me.Label3_79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_79.Size = New System.Drawing.Size(65, 17)
        Me.Label3_79.TabIndex = 231
        Me.Label3_79.Text = "Turbulent"
        ' Label3_78
        Me.Label3_78.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_78.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_78.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_78.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_78.Location = New System.Drawing.Point(16, 25)
        Me.Label3_78.Name = "Label3_78"
        Me.Label3_78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_78.Size = New System.Drawing.Size(65, 17)
        Me.Label3_78.TabIndex = 230
        Me.Label3_78.Text = "Laminar"
        ' LblProudeniTrubkou
        Me.LblProudeniTrubkou.BackColor = System.Drawing.SystemColors.Control
        Me.LblProudeniTrubkou.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblProudeniTrubkou.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblProudeniTrubkou.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblProudeniTrubkou.Location = New System.Drawing.Point(38, 91)
        Me.LblProudeniTrubkou.Name = "LblProudeniTrubkou"
        Me.LblProudeniTrubkou.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblProudeniTrubkou.Size = New System.Drawing.Size(64, 18)
        Me.LblProudeniTrubkou.TabIndex = 277
        Me.LblProudeniTrubkou.Text = "???"
        ' Label68
        Me.Label68.BackColor = System.Drawing.SystemColors.Control
        Me.Label68.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label68.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label68.Location = New System.Drawing.Point(16, 91)
        Me.Label68.Name = "Label68"
        Me.Label68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label68.Size = New System.Drawing.Size(16, 18)
        Me.Label68.TabIndex = 277
        Me.Label68.Text = "hi"
        ' Label3_84
        Me.Label3_84.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_84.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_84.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_84.Location = New System.Drawing.Point(168, 24)
        Me.Label3_84.Name = "Label3_84"
        Me.Label3_84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_84.Size = New System.Drawing.Size(64, 17)
        Me.Label3_84.TabIndex = 303
        Me.Label3_84.Text = "GLAZING"
        ' Label3_49
        Me.Label3_49.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_49.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_49.Location = New System.Drawing.Point(484, 24)
        Me.Label3_49.Name = "Label3_49"
        Me.Label3_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_49.Size = New System.Drawing.Size(124, 17)
        Me.Label3_49.TabIndex = 302
        Me.Label3_49.Text = "FRAME / INSULATION"
        ' Label3_45
        Me.Label3_45.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_45.Location = New System.Drawing.Point(336, 24)
        Me.Label3_45.Name = "Label3_45"
        Me.Label3_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_45.Size = New System.Drawing.Size(72, 17)
        Me.Label3_45.TabIndex = 301
        Me.Label3_45.Text = "ABSORBER"
        ' Frame17
        Me.Frame17.BackColor = System.Drawing.SystemColors.Control
        Me.Frame17.Controls.Add(Me.Txthpz1a)
        Me.Frame17.Controls.Add(Me.CmbHpz1a)
        Me.Frame17.Controls.Add(Me.Label3_77)
        Me.Frame17.Controls.Add(Me.Label2_52)
        Me.Frame17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame17.Location = New System.Drawing.Point(576, 280)
        Me.Frame17.Name = "Frame17"
        Me.Frame17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame17.Size = New System.Drawing.Size(121, 113)
        Me.Frame17.TabIndex = 300
        Me.Frame17.TabStop = False
        Me.Frame17.Text = "Convection z1 - a"
        ' Txthpz1a
        Me.Txthpz1a.AcceptsReturn = True
        Me.Txthpz1a.BackColor = System.Drawing.SystemColors.Window
        Me.Txthpz1a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Txthpz1a.Enabled = False
        Me.Txthpz1a.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txthpz1a.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txthpz1a.Location = New System.Drawing.Point(32, 56)
        Me.Txthpz1a.MaxLength = 0
        Me.Txthpz1a.Name = "Txthpz1a"
        Me.Txthpz1a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txthpz1a.Size = New System.Drawing.Size(33, 20)
        Me.Txthpz1a.TabIndex = 308
        Me.Txthpz1a.TabStop = False
        Me.Txthpz1a.Text = "???"
        ' CmbHpz1a
        Me.CmbHpz1a.BackColor = System.Drawing.SystemColors.Window
        Me.CmbHpz1a.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbHpz1a.Enabled = False
        Me.CmbHpz1a.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbHpz1a.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbHpz1a.Location = New System.Drawing.Point(8, 24)
        Me.CmbHpz1a.Name = "CmbHpz1a"
        Me.CmbHpz1a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbHpz1a.Size = New System.Drawing.Size(105, 22)
        Me.CmbHpz1a.TabIndex = 52
        Me.CmbHpz1a.Text = "McAdams"
        ' Label3_77
        Me.Label3_77.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_77.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_77.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_77.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_77.Location = New System.Drawing.Point(8, 56)
        Me.Label3_77.Name = "Label3_77"
        Me.Label3_77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_77.Size = New System.Drawing.Size(21, 17)
        Me.Label3_77.TabIndex = 290
        Me.Label3_77.Text = "hp"
        ' Label2_52
        Me.Label2_52.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_52.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_52.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_52.Location = New System.Drawing.Point(72, 56)
        Me.Label2_52.Name = "Label2_52"
        Me.Label2_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_52.Size = New System.Drawing.Size(41, 17)
        Me.Label2_52.TabIndex = 289
        Me.Label2_52.Text = "W/m2K"
        ' Frame20
        Me.Frame20.BackColor = System.Drawing.SystemColors.Control
        Me.Frame20.Controls.Add(Me.Label3_73)
        Me.Frame20.Controls.Add(Me.Label2_48)
        Me.Frame20.Controls.Add(Me.Txthsz1a)
        Me.Frame20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame20.Location = New System.Drawing.Point(576, 120)
        Me.Frame20.Name = "Frame20"
        Me.Frame20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame20.Size = New System.Drawing.Size(121, 89)
        Me.Frame20.TabIndex = 299
        Me.Frame20.TabStop = False
        Me.Frame20.Text = "Radiation z1 - a"
        ' Label3_73
        Me.Label3_73.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_73.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_73.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_73.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_73.Location = New System.Drawing.Point(8, 42)
        Me.Label3_73.Name = "Label3_73"
        Me.Label3_73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_73.Size = New System.Drawing.Size(22, 17)
        Me.Label3_73.TabIndex = 299
        Me.Label3_73.Text = "hs"
        ' Label2_48
        Me.Label2_48.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_48.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_48.Location = New System.Drawing.Point(72, 42)
        Me.Label2_48.Name = "Label2_48"
        Me.Label2_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_48.Size = New System.Drawing.Size(41, 17)
        Me.Label2_48.TabIndex = 298
        Me.Label2_48.Text = "W/m2K"
        ' Txthsz1a
        Me.Txthsz1a.AcceptsReturn = True
        Me.Txthsz1a.BackColor = System.Drawing.SystemColors.Window
        Me.Txthsz1a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Txthsz1a.Enabled = False
        Me.Txthsz1a.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txthsz1a.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txthsz1a.Location = New System.Drawing.Point(32, 40)
        Me.Txthsz1a.MaxLength = 0
        Me.Txthsz1a.Name = "Txthsz1a"
        Me.Txthsz1a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txthsz1a.Size = New System.Drawing.Size(33, 20)
        Me.Txthsz1a.TabIndex = 307
        Me.Txthsz1a.TabStop = False
        Me.Txthsz1a.Text = "???"
        ' Frame18
        Me.Frame18.BackColor = System.Drawing.SystemColors.Control
        Me.Frame18.Controls.Add(Me.Txthsz2abs)
        Me.Frame18.Controls.Add(Me.Label3_72)
        Me.Frame18.Controls.Add(Me.Label2_47)
        Me.Frame18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame18.Location = New System.Drawing.Point(400, 120)
        Me.Frame18.Name = "Frame18"
        Me.Frame18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame18.Size = New System.Drawing.Size(121, 89)
        Me.Frame18.TabIndex = 298
        Me.Frame18.TabStop = False
        Me.Frame18.Text = "Radiation abs - z2"
        ' Txthsz2abs
        Me.Txthsz2abs.AcceptsReturn = True
        Me.Txthsz2abs.BackColor = System.Drawing.SystemColors.Window
        Me.Txthsz2abs.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Txthsz2abs.Enabled = False
        Me.Txthsz2abs.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txthsz2abs.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txthsz2abs.Location = New System.Drawing.Point(32, 40)
        Me.Txthsz2abs.MaxLength = 0
        Me.Txthsz2abs.Name = "Txthsz2abs"
        Me.Txthsz2abs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txthsz2abs.Size = New System.Drawing.Size(33, 20)
        Me.Txthsz2abs.TabIndex = 306
        Me.Txthsz2abs.TabStop = False
        Me.Txthsz2abs.Text = "???"
        ' Label3_72
        Me.Label3_72.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_72.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_72.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_72.Location = New System.Drawing.Point(8, 40)
        Me.Label3_72.Name = "Label3_72"
        Me.Label3_72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_72.Size = New System.Drawing.Size(22, 17)
        Me.Label3_72.TabIndex = 293
        Me.Label3_72.Text = "hs"
        ' Label2_47
        Me.Label2_47.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_47.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_47.Location = New System.Drawing.Point(72, 40)
        Me.Label2_47.Name = "Label2_47"
        Me.Label2_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_47.Size = New System.Drawing.Size(41, 17)
        Me.Label2_47.TabIndex = 292
        Me.Label2_47.Text = "W/m2K"
        ' Frame16
        Me.Frame16.BackColor = System.Drawing.SystemColors.Control
        Me.Frame16.Controls.Add(Me.Txthpz2abs)
        Me.Frame16.Controls.Add(Me.CmbHpz2abs)
        Me.Frame16.Controls.Add(Me.Label3_76)
        Me.Frame16.Controls.Add(Me.Label2_51)
        Me.Frame16.Controls.Add(Me.Label7)
        Me.Frame16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame16.Location = New System.Drawing.Point(400, 280)
        Me.Frame16.Name = "Frame16"
        Me.Frame16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame16.Size = New System.Drawing.Size(121, 113)
        Me.Frame16.TabIndex = 297
        Me.Frame16.TabStop = False
        Me.Frame16.Text = "Convection abs - z2"
        ' Txthpz2abs
        Me.Txthpz2abs.AcceptsReturn = True
        Me.Txthpz2abs.BackColor = System.Drawing.SystemColors.Window
        Me.Txthpz2abs.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Txthpz2abs.Enabled = False
        Me.Txthpz2abs.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txthpz2abs.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txthpz2abs.Location = New System.Drawing.Point(32, 56)
        Me.Txthpz2abs.MaxLength = 0
    End Sub
#End Region
End Class
