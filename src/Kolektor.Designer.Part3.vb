Partial Public Class Kolektor
    Inherits System.Windows.Forms.Form


#Region "Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Kolektor))
        '
        'Label44
        '
        Me.Label44.Size = New System.Drawing.Size(21, 17)
        Me.Label44.TabIndex = 259
        Me.Label44.Text = "°C"
        '
        'Label2_44
        '
        Me.Label2_44.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_44.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_44.Location = New System.Drawing.Point(270, 61)
        Me.Label2_44.Name = "Label2_44"
        Me.Label2_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_44.Size = New System.Drawing.Size(17, 17)
        Me.Label2_44.TabIndex = 259
        Me.Label2_44.Text = "%"
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.SystemColors.Control
        Me.Label59.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label59.Location = New System.Drawing.Point(192, 100)
        Me.Label59.Name = "Label59"
        Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label59.Size = New System.Drawing.Size(13, 13)
        Me.Label59.TabIndex = 72
        Me.Label59.Text = "f"
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.SystemColors.Control
        Me.Label58.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label58.Location = New System.Drawing.Point(186, 96)
        Me.Label58.Name = "Label58"
        Me.Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label58.Size = New System.Drawing.Size(25, 17)
        Me.Label58.TabIndex = 146
        Me.Label58.Text = "t"
        '
        'TxtLambdaspoje
        '
        Me.TxtLambdaspoje.AcceptsReturn = True
        Me.TxtLambdaspoje.BackColor = System.Drawing.SystemColors.Window
        Me.TxtLambdaspoje.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtLambdaspoje.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TxtLambdaspoje.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtLambdaspoje.Location = New System.Drawing.Point(296, 288)
        Me.TxtLambdaspoje.MaxLength = 0
        Me.TxtLambdaspoje.Name = "TxtLambdaspoje"
        Me.TxtLambdaspoje.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtLambdaspoje.Size = New System.Drawing.Size(41, 20)
        Me.TxtLambdaspoje.TabIndex = 32
        Me.TxtLambdaspoje.Text = "300"
        '
        'TxtTloustkaspoje
        '
        Me.TxtTloustkaspoje.AcceptsReturn = True
        Me.TxtTloustkaspoje.BackColor = System.Drawing.SystemColors.Window
        Me.TxtTloustkaspoje.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtTloustkaspoje.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TxtTloustkaspoje.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtTloustkaspoje.Location = New System.Drawing.Point(296, 256)
        Me.TxtTloustkaspoje.MaxLength = 0
        Me.TxtTloustkaspoje.Name = "TxtTloustkaspoje"
        Me.TxtTloustkaspoje.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtTloustkaspoje.Size = New System.Drawing.Size(41, 20)
        Me.TxtTloustkaspoje.TabIndex = 31
        Me.TxtTloustkaspoje.Text = "3"
        '
        'TxtSirkaspoje
        '
        Me.TxtSirkaspoje.AcceptsReturn = True
        Me.TxtSirkaspoje.BackColor = System.Drawing.SystemColors.Window
        Me.TxtSirkaspoje.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtSirkaspoje.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TxtSirkaspoje.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtSirkaspoje.Location = New System.Drawing.Point(296, 224)
        Me.TxtSirkaspoje.MaxLength = 0
        Me.TxtSirkaspoje.Name = "TxtSirkaspoje"
        Me.TxtSirkaspoje.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtSirkaspoje.Size = New System.Drawing.Size(41, 20)
        Me.TxtSirkaspoje.TabIndex = 30
        Me.TxtSirkaspoje.Text = "3"
        '
        'TxtDi
        '
        Me.TxtDi.AcceptsReturn = True
        Me.TxtDi.BackColor = System.Drawing.SystemColors.Window
        Me.TxtDi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtDi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TxtDi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtDi.Location = New System.Drawing.Point(296, 160)
        Me.TxtDi.MaxLength = 0
        Me.TxtDi.Name = "TxtDi"
        Me.TxtDi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtDi.Size = New System.Drawing.Size(41, 20)
        Me.TxtDi.TabIndex = 28
        Me.TxtDi.Text = "8"
        '
        'TxtDe
        '
        Me.TxtDe.AcceptsReturn = True
        Me.TxtDe.BackColor = System.Drawing.SystemColors.Window
        Me.TxtDe.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtDe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TxtDe.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtDe.Location = New System.Drawing.Point(296, 128)
        Me.TxtDe.MaxLength = 0
        Me.TxtDe.Name = "TxtDe"
        Me.TxtDe.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtDe.Size = New System.Drawing.Size(41, 20)
        Me.TxtDe.TabIndex = 27
        Me.TxtDe.Text = "10"
        '
        'TxtLtrubek
        '
        Me.TxtLtrubek.AcceptsReturn = True
        Me.TxtLtrubek.BackColor = System.Drawing.SystemColors.Window
        Me.TxtLtrubek.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtLtrubek.Enabled = False
        Me.TxtLtrubek.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TxtLtrubek.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtLtrubek.Location = New System.Drawing.Point(296, 32)
        Me.TxtLtrubek.MaxLength = 0
        Me.TxtLtrubek.Name = "TxtLtrubek"
        Me.TxtLtrubek.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtLtrubek.Size = New System.Drawing.Size(41, 20)
        Me.TxtLtrubek.TabIndex = 25
        Me.TxtLtrubek.Text = "2"
        '
        'Txtnt
        '
        Me.Txtnt.AcceptsReturn = True
        Me.Txtnt.BackColor = System.Drawing.SystemColors.Window
        Me.Txtnt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Txtnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Txtnt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txtnt.Location = New System.Drawing.Point(296, 64)
        Me.Txtnt.MaxLength = 0
        Me.Txtnt.Name = "Txtnt"
        Me.Txtnt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txtnt.Size = New System.Drawing.Size(41, 20)
        Me.Txtnt.TabIndex = 26
        Me.Txtnt.Text = "10"
        '
        'CmbTypSpoje
        '
        Me.CmbTypSpoje.BackColor = System.Drawing.SystemColors.Window
        Me.CmbTypSpoje.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbTypSpoje.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CmbTypSpoje.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbTypSpoje.Items.AddRange(New Object() {"Upper", "Middle", "Lower"})
        Me.CmbTypSpoje.Location = New System.Drawing.Point(240, 192)
        Me.CmbTypSpoje.Name = "CmbTypSpoje"
        Me.CmbTypSpoje.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbTypSpoje.Size = New System.Drawing.Size(112, 21)
        Me.CmbTypSpoje.TabIndex = 29
        Me.CmbTypSpoje.Text = "Upper"
        '
        'Label1_35
        '
        Me.Label1_35.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1_35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_35.Location = New System.Drawing.Point(400, 64)
        Me.Label1_35.Name = "Label1_35"
        Me.Label1_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_35.Size = New System.Drawing.Size(177, 17)
        Me.Label1_35.TabIndex = 213
        Me.Label1_35.Text = "Pipe mass flow rate"
        '
        'Label1_34
        '
        Me.Label1_34.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1_34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_34.Location = New System.Drawing.Point(400, 32)
        Me.Label1_34.Name = "Label1_34"
        Me.Label1_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_34.Size = New System.Drawing.Size(177, 17)
        Me.Label1_34.TabIndex = 212
        Me.Label1_34.Text = "Collector mass flow rate"
        '
        'Label1_33
        '
        Me.Label1_33.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1_33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_33.Location = New System.Drawing.Point(24, 320)
        Me.Label1_33.Name = "Label1_33"
        Me.Label1_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_33.Size = New System.Drawing.Size(161, 17)
        Me.Label1_33.TabIndex = 211
        Me.Label1_33.Text = "Bond thermal conductance"
        '
        'Label1_32
        '
        Me.Label1_32.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1_32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_32.Location = New System.Drawing.Point(24, 288)
        Me.Label1_32.Name = "Label1_32"
        Me.Label1_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_32.Size = New System.Drawing.Size(161, 17)
        Me.Label1_32.TabIndex = 210
        Me.Label1_32.Text = "Bond thermal conductivity"
        '
        'Label1_31
        '
        Me.Label1_31.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_31.Location = New System.Drawing.Point(24, 256)
        Me.Label1_31.Name = "Label1_31"
        Me.Label1_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_31.Size = New System.Drawing.Size(161, 17)
        Me.Label1_31.TabIndex = 209
        Me.Label1_31.Text = "Average bond thickness"
        '
        'Label1_29
        '
        Me.Label1_29.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_29.Location = New System.Drawing.Point(24, 224)
        Me.Label1_29.Name = "Label1_29"
        Me.Label1_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_29.Size = New System.Drawing.Size(161, 17)
        Me.Label1_29.TabIndex = 208
        Me.Label1_29.Text = "Average bond width"
        '
        'Label1_28
        '
        Me.Label1_28.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_28.Location = New System.Drawing.Point(24, 192)
        Me.Label1_28.Name = "Label1_28"
        Me.Label1_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_28.Size = New System.Drawing.Size(161, 17)
        Me.Label1_28.TabIndex = 207
        Me.Label1_28.Text = "Type of bond"
        '
        'Label1_27
        '
        Me.Label1_27.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_27.Location = New System.Drawing.Point(24, 160)
        Me.Label1_27.Name = "Label1_27"
        Me.Label1_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_27.Size = New System.Drawing.Size(161, 17)
        Me.Label1_27.TabIndex = 206
        Me.Label1_27.Text = "Pipe internal diameter"
        '
        'Label1_26
        '
        Me.Label1_26.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_26.Location = New System.Drawing.Point(24, 128)
        Me.Label1_26.Name = "Label1_26"
        Me.Label1_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_26.Size = New System.Drawing.Size(161, 17)
        Me.Label1_26.TabIndex = 205
        Me.Label1_26.Text = "Pipe external diameter"
        '
        'Label1_25
        '
        Me.Label1_25.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_25.Location = New System.Drawing.Point(24, 96)
        Me.Label1_25.Name = "Label1_25"
        Me.Label1_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_25.Size = New System.Drawing.Size(201, 17)
        Me.Label1_25.TabIndex = 204
        Me.Label1_25.Text = "Distance between riser pipes (fin length)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label1_24
        '
        Me.Label1_24.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_24.Location = New System.Drawing.Point(24, 64)
        Me.Label1_24.Name = "Label1_24"
        Me.Label1_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_24.Size = New System.Drawing.Size(161, 17)
        Me.Label1_24.TabIndex = 203
        Me.Label1_24.Text = "Number of riser pipes"
        '
        'Label1_23
        '
        Me.Label1_23.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_23.Location = New System.Drawing.Point(24, 32)
        Me.Label1_23.Name = "Label1_23"
        Me.Label1_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_23.Size = New System.Drawing.Size(161, 17)
        Me.Label1_23.TabIndex = 202
        Me.Label1_23.Text = "Length of riser pipes"
        '
        'Label3_55
        '
        Me.Label3_55.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_55.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_55.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label3_55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_55.Location = New System.Drawing.Point(256, 288)
        Me.Label3_55.Name = "Label3_55"
        Me.Label3_55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_55.Size = New System.Drawing.Size(9, 17)
        Me.Label3_55.TabIndex = 194
        Me.Label3_55.Text = "l"
        '
        'Label3_23
        '
        Me.Label3_23.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_23.Location = New System.Drawing.Point(264, 288)
        Me.Label3_23.Name = "Label3_23"
        Me.Label3_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_23.Size = New System.Drawing.Size(25, 17)
        Me.Label3_23.TabIndex = 150
        Me.Label3_23.Text = "sp"
        '
        'Label3_22
        '
        Me.Label3_22.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_22.Location = New System.Drawing.Point(256, 320)
        Me.Label3_22.Name = "Label3_22"
        Me.Label3_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_22.Size = New System.Drawing.Size(40, 16)
        Me.Label3_22.TabIndex = 149
        Me.Label3_22.Text = "C sp"
        '
        'Label3_21
        '
        Me.Label3_21.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_21.Location = New System.Drawing.Point(592, 64)
        Me.Label3_21.Name = "Label3_21"
        Me.Label3_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_21.Size = New System.Drawing.Size(25, 17)
        Me.Label3_21.TabIndex = 148
        Me.Label3_21.Text = "M1'"
        '
        'Label3_20
        '
        Me.Label3_20.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_20.Location = New System.Drawing.Point(592, 32)
        Me.Label3_20.Name = "Label3_20"
        Me.Label3_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_20.Size = New System.Drawing.Size(25, 17)
        Me.Label3_20.TabIndex = 147
        Me.Label3_20.Text = "M'"
        '
        'Label3_19
        '
        Me.Label3_19.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_19.Location = New System.Drawing.Point(256, 256)
        Me.Label3_19.Name = "Label3_19"
        Me.Label3_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_19.Size = New System.Drawing.Size(25, 17)
        Me.Label3_19.TabIndex = 146
        Me.Label3_19.Text = "b"
        '
        'Label3_18
        '
        Me.Label3_18.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_18.Location = New System.Drawing.Point(256, 224)
        Me.Label3_18.Name = "Label3_18"
        Me.Label3_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_18.Size = New System.Drawing.Size(25, 17)
        Me.Label3_18.TabIndex = 145
        Me.Label3_18.Text = "a"
        '
        'Label3_17
        '
        Me.Label3_17.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_17.Location = New System.Drawing.Point(256, 128)
        Me.Label3_17.Name = "Label3_17"
        Me.Label3_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_17.Size = New System.Drawing.Size(25, 17)
        Me.Label3_17.TabIndex = 144
        Me.Label3_17.Text = "De"
        '
        'Label3_16
        '
        Me.Label3_16.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_16.Location = New System.Drawing.Point(256, 32)
        Me.Label3_16.Name = "Label3_16"
        Me.Label3_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_16.Size = New System.Drawing.Size(25, 17)
        Me.Label3_16.TabIndex = 143
        Me.Label3_16.Text = "L"
        '
        'Label3_15
        '
        Me.Label3_15.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_15.Location = New System.Drawing.Point(256, 160)
        Me.Label3_15.Name = "Label3_15"
        Me.Label3_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_15.Size = New System.Drawing.Size(25, 17)
        Me.Label3_15.TabIndex = 142
        Me.Label3_15.Text = "Di"
        '
        'Label3_14
        '
        Me.Label3_14.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_14.Location = New System.Drawing.Point(256, 64)
        Me.Label3_14.Name = "Label3_14"
        Me.Label3_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_14.Size = New System.Drawing.Size(25, 17)
        Me.Label3_14.TabIndex = 141
        Me.Label3_14.Text = "ntp"
        '
        'Label3_13
        '
        Me.Label3_13.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_13.Location = New System.Drawing.Point(256, 96)
        Me.Label3_13.Name = "Label3_13"
        Me.Label3_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_13.Size = New System.Drawing.Size(25, 17)
        Me.Label3_13.TabIndex = 140
        Me.Label3_13.Text = "W"
        '
        'Label2_28
        '
        Me.Label2_28.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_28.Location = New System.Drawing.Point(667, 64)
        Me.Label2_28.Name = "Label2_28"
        Me.Label2_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_28.Size = New System.Drawing.Size(33, 17)
        Me.Label2_28.TabIndex = 129
        Me.Label2_28.Text = "kg/s"
        '
        'Label2_27
        '
        Me.Label2_27.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_27.Location = New System.Drawing.Point(666, 32)
        Me.Label2_27.Name = "Label2_27"
        Me.Label2_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_27.Size = New System.Drawing.Size(33, 17)
        Me.Label2_27.TabIndex = 128
        Me.Label2_27.Text = "kg/s"
        '
        'Label2_26
        '
        Me.Label2_26.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_26.Location = New System.Drawing.Point(344, 320)
        Me.Label2_26.Name = "Label2_26"
        Me.Label2_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_26.Size = New System.Drawing.Size(40, 17)
        Me.Label2_26.TabIndex = 127
        Me.Label2_26.Text = "W/mK"
        '
        'Label2_25
        '
        Me.Label2_25.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_25.Location = New System.Drawing.Point(344, 288)
        Me.Label2_25.Name = "Label2_25"
        Me.Label2_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_25.Size = New System.Drawing.Size(40, 17)
        Me.Label2_25.TabIndex = 126
        Me.Label2_25.Text = "W/mK"
        '
        'Label2_24
        '
        Me.Label2_24.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_24.Location = New System.Drawing.Point(344, 32)
        Me.Label2_24.Name = "Label2_24"
        Me.Label2_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_24.Size = New System.Drawing.Size(33, 17)
        Me.Label2_24.TabIndex = 125
        Me.Label2_24.Text = "m"
        '
        'Label2_23
        '
        Me.Label2_23.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_23.Location = New System.Drawing.Point(344, 96)
        Me.Label2_23.Name = "Label2_23"
        Me.Label2_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_23.Size = New System.Drawing.Size(33, 17)
        Me.Label2_23.TabIndex = 124
        Me.Label2_23.Text = "mm"
        '
        'Label2_22
        '
        Me.Label2_22.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_22.Location = New System.Drawing.Point(344, 64)
        Me.Label2_22.Name = "Label2_22"
        Me.Label2_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_22.Size = New System.Drawing.Size(33, 17)
        Me.Label2_22.TabIndex = 123
        Me.Label2_22.Text = "pcs"
        '
        'Label2_17
        '
        Me.Label2_17.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_17.Location = New System.Drawing.Point(344, 256)
        Me.Label2_17.Name = "Label2_17"
        Me.Label2_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_17.Size = New System.Drawing.Size(33, 17)
        Me.Label2_17.TabIndex = 118
        Me.Label2_17.Text = "mm"
        '
        'Label2_16
        '
        Me.Label2_16.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_16.Location = New System.Drawing.Point(344, 224)
        Me.Label2_16.Name = "Label2_16"
        Me.Label2_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_16.Size = New System.Drawing.Size(33, 17)
        Me.Label2_16.TabIndex = 117
        Me.Label2_16.Text = "mm"
        '
        'Label2_15
        '
        Me.Label2_15.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_15.Location = New System.Drawing.Point(344, 160)
        Me.Label2_15.Name = "Label2_15"
        Me.Label2_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_15.Size = New System.Drawing.Size(33, 17)
        Me.Label2_15.TabIndex = 116
        Me.Label2_15.Text = "mm"
        '
        'Label2_14
        '
        Me.Label2_14.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_14.Location = New System.Drawing.Point(344, 128)
        Me.Label2_14.Name = "Label2_14"
        Me.Label2_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_14.Size = New System.Drawing.Size(33, 17)
        Me.Label2_14.TabIndex = 115
        Me.Label2_14.Text = "mm"
        '
        'PctDolni
        '
        Me.PctDolni.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.PctDolni.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PctDolni.Cursor = System.Windows.Forms.Cursors.Default
        Me.PctDolni.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PctDolni.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PctDolni.Image = CType(resources.GetObject("PctDolni.Image"), System.Drawing.Image)
        Me.PctDolni.Location = New System.Drawing.Point(403, 238)
        Me.PctDolni.Name = "PctDolni"
        Me.PctDolni.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PctDolni.Size = New System.Drawing.Size(294, 150)
        Me.PctDolni.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PctDolni.TabIndex = 69
        Me.PctDolni.TabStop = False
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.SystemColors.Control
        Me.Frame4.Controls.Add(Me.TxtLambdaAbs)
        Me.Frame4.Controls.Add(Me.TxtEabsz)
        Me.Frame4.Controls.Add(Me.TxtEabsp)
        Me.Frame4.Controls.Add(Me.Txtalfaabs)
        Me.Frame4.Controls.Add(Me.Txtdabs)
        Me.Frame4.Controls.Add(Me.CmbMaterialAbs)
        Me.Frame4.Controls.Add(Me.Label3_61)
        Me.Frame4.Controls.Add(Me.Label3_60)
        Me.Frame4.Controls.Add(Me.Label3_59)
        Me.Frame4.Controls.Add(Me.Label3_58)
        Me.Frame4.Controls.Add(Me.Label3_57)
        Me.Frame4.Controls.Add(Me.Label3_56)
        Me.Frame4.Controls.Add(Me.Label1_20)
        Me.Frame4.Controls.Add(Me.Label1_19)
        Me.Frame4.Controls.Add(Me.Label4_2)
        Me.Frame4.Controls.Add(Me.Label1_18)
        Me.Frame4.Controls.Add(Me.Label1_17)
        Me.Frame4.Controls.Add(Me.Label1_16)
        Me.Frame4.Controls.Add(Me.Label1_15)
        Me.Frame4.Controls.Add(Me.Label2_29)
        Me.Frame4.Controls.Add(Me.Label2_20)
        Me.Frame4.Controls.Add(Me.Label2_19)
        Me.Frame4.Controls.Add(Me.Label2_18)
        Me.Frame4.Controls.Add(Me.Label2_13)
        Me.Frame4.Controls.Add(Me.Label66_0)
        Me.Frame4.Controls.Add(Me.Label1)
        Me.Frame4.Controls.Add(Me.Label9)
        Me.Frame4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.Location = New System.Drawing.Point(8, 16)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(712, 133)
        Me.Frame4.TabIndex = 68
        Me.Frame4.TabStop = False
        Me.Frame4.Text = "Absorber parameters"
        '
        'TxtLambdaAbs
        '
        Me.TxtLambdaAbs.AcceptsReturn = True
        Me.TxtLambdaAbs.BackColor = System.Drawing.SystemColors.Window
        Me.TxtLambdaAbs.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtLambdaAbs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TxtLambdaAbs.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtLambdaAbs.Location = New System.Drawing.Point(240, 64)
        Me.TxtLambdaAbs.MaxLength = 0
        Me.TxtLambdaAbs.Name = "TxtLambdaAbs"
        Me.TxtLambdaAbs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtLambdaAbs.Size = New System.Drawing.Size(41, 20)
        Me.TxtLambdaAbs.TabIndex = 24
        Me.TxtLambdaAbs.Text = "390"
        '
        'TxtEabsz
        '
        Me.TxtEabsz.AcceptsReturn = True
        Me.TxtEabsz.BackColor = System.Drawing.SystemColors.Window
        Me.TxtEabsz.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtEabsz.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TxtEabsz.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtEabsz.Location = New System.Drawing.Point(620, 96)
        Me.TxtEabsz.MaxLength = 0
        Me.TxtEabsz.Name = "TxtEabsz"
        Me.TxtEabsz.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtEabsz.Size = New System.Drawing.Size(41, 20)
        Me.TxtEabsz.TabIndex = 22
        Me.TxtEabsz.Text = "0.5"
        '
        'TxtEabsp
        '
        Me.TxtEabsp.AcceptsReturn = True
        Me.TxtEabsp.BackColor = System.Drawing.SystemColors.Window
        Me.TxtEabsp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtEabsp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TxtEabsp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtEabsp.Location = New System.Drawing.Point(620, 64)
        Me.TxtEabsp.MaxLength = 0
        Me.TxtEabsp.Name = "TxtEabsp"
        Me.TxtEabsp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtEabsp.Size = New System.Drawing.Size(41, 20)
        Me.TxtEabsp.TabIndex = 21
        Me.TxtEabsp.Text = "0.05"
        '
        'Txtalfaabs
        '
        Me.Txtalfaabs.AcceptsReturn = True
        Me.Txtalfaabs.BackColor = System.Drawing.SystemColors.Window
        Me.Txtalfaabs.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Txtalfaabs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Txtalfaabs.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txtalfaabs.Location = New System.Drawing.Point(620, 32)
        Me.Txtalfaabs.MaxLength = 0
        Me.Txtalfaabs.Name = "Txtalfaabs"
        Me.Txtalfaabs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txtalfaabs.Size = New System.Drawing.Size(41, 20)
        Me.Txtalfaabs.TabIndex = 20
        Me.Txtalfaabs.Text = "0.95"
        '
        'Txtdabs
        '
        Me.Txtdabs.AcceptsReturn = True
        Me.Txtdabs.BackColor = System.Drawing.SystemColors.Window
        Me.Txtdabs.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Txtdabs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Txtdabs.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txtdabs.Location = New System.Drawing.Point(240, 96)
        Me.Txtdabs.MaxLength = 0
        Me.Txtdabs.Name = "Txtdabs"
        Me.Txtdabs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txtdabs.Size = New System.Drawing.Size(41, 20)
        Me.Txtdabs.TabIndex = 19
        Me.Txtdabs.Text = "0.2"
        '
        'CmbMaterialAbs
        '
        Me.CmbMaterialAbs.BackColor = System.Drawing.SystemColors.Window
        Me.CmbMaterialAbs.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbMaterialAbs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CmbMaterialAbs.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbMaterialAbs.Items.AddRange(New Object() {"Copper", "Aluminium", "Steel"})
        Me.CmbMaterialAbs.Location = New System.Drawing.Point(200, 31)
        Me.CmbMaterialAbs.Name = "CmbMaterialAbs"
        Me.CmbMaterialAbs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbMaterialAbs.Size = New System.Drawing.Size(97, 21)
        Me.CmbMaterialAbs.TabIndex = 23
        Me.CmbMaterialAbs.Text = "Copper"
        '
        'Label3_61
        '
        Me.Label3_61.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_61.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_61.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label3_61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_61.Location = New System.Drawing.Point(192, 64)
        Me.Label3_61.Name = "Label3_61"
        Me.Label3_61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_61.Size = New System.Drawing.Size(9, 17)
        Me.Label3_61.TabIndex = 200
        Me.Label3_61.Text = "l"
        '
        'Label3_60
        '
        Me.Label3_60.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_60.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_60.Location = New System.Drawing.Point(200, 68)
        Me.Label3_60.Name = "Label3_60"
        Me.Label3_60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_60.Size = New System.Drawing.Size(25, 17)
        Me.Label3_60.TabIndex = 199
        Me.Label3_60.Text = "abs"
        '
        'Label3_59
        '
        Me.Label3_59.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_59.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_59.Location = New System.Drawing.Point(576, 99)
        Me.Label3_59.Name = "Label3_59"
        Me.Label3_59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_59.Size = New System.Drawing.Size(33, 17)
        Me.Label3_59.TabIndex = 198
        Me.Label3_59.Text = "abs,z"
        '
        'Label3_58
        '
        Me.Label3_58.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_58.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_58.Location = New System.Drawing.Point(576, 67)
        Me.Label3_58.Name = "Label3_58"
        Me.Label3_58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_58.Size = New System.Drawing.Size(33, 17)
        Me.Label3_58.TabIndex = 197
        Me.Label3_58.Text = "abs,p"
        '
        'Label3_57
        '
        Me.Label3_57.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_57.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_57.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label3_57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_57.Location = New System.Drawing.Point(568, 96)
        Me.Label3_57.Name = "Label3_57"
        Me.Label3_57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_57.Size = New System.Drawing.Size(9, 17)
        Me.Label3_57.TabIndex = 196
        Me.Label3_57.Text = "e"
        '
        'Label3_56
        '
        Me.Label3_56.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_56.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_56.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label3_56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_56.Location = New System.Drawing.Point(568, 64)
        Me.Label3_56.Name = "Label3_56"
        Me.Label3_56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_56.Size = New System.Drawing.Size(9, 17)
        Me.Label3_56.TabIndex = 195
        Me.Label3_56.Text = "e"
        '
        'Label1_20
        '
        Me.Label1_20.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_20.Location = New System.Drawing.Point(24, 64)
        Me.Label1_20.Name = "Label1_20"
        Me.Label1_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_20.Size = New System.Drawing.Size(161, 17)
        Me.Label1_20.TabIndex = 137
        Me.Label1_20.Text = "Thermal conductivity"
        '
        'Label1_19
        '
        Me.Label1_19.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_19.Location = New System.Drawing.Point(24, 31)
        Me.Label1_19.Name = "Label1_19"
        Me.Label1_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_19.Size = New System.Drawing.Size(161, 17)
        Me.Label1_19.TabIndex = 136
        Me.Label1_19.Text = "Material"
        '
        'Label4_2
        '
        Me.Label4_2.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4_2.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label4_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4_2.Location = New System.Drawing.Point(567, 31)
        Me.Label4_2.Name = "Label4_2"
        Me.Label4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4_2.Size = New System.Drawing.Size(9, 17)
        Me.Label4_2.TabIndex = 135
        Me.Label4_2.Text = "a"
        '
        'Label1_18
        '
        Me.Label1_18.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_18.Location = New System.Drawing.Point(344, 96)
        Me.Label1_18.Name = "Label1_18"
        Me.Label1_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_18.Size = New System.Drawing.Size(209, 17)
        Me.Label1_18.TabIndex = 134
        Me.Label1_18.Text = "Back surface emissivity"
        '
        'Label1_17
        '
        Me.Label1_17.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_17.Location = New System.Drawing.Point(344, 64)
        Me.Label1_17.Name = "Label1_17"
        Me.Label1_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_17.Size = New System.Drawing.Size(200, 17)
        Me.Label1_17.TabIndex = 133
        Me.Label1_17.Text = "Front surface emissivity"
        '
        'Label1_16
        '
        Me.Label1_16.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_16.Location = New System.Drawing.Point(343, 32)
        Me.Label1_16.Name = "Label1_16"
        Me.Label1_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_16.Size = New System.Drawing.Size(201, 17)
        Me.Label1_16.TabIndex = 132
        Me.Label1_16.Text = "Solar absorbtance"
        '
        'Label1_15
        '
        Me.Label1_15.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_15.Location = New System.Drawing.Point(24, 96)
        Me.Label1_15.Name = "Label1_15"
        Me.Label1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_15.Size = New System.Drawing.Size(161, 17)
        Me.Label1_15.TabIndex = 131
        Me.Label1_15.Text = "Thickness"
        '
        'Label2_29
        '
        Me.Label2_29.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_29.Location = New System.Drawing.Point(288, 64)
        Me.Label2_29.Name = "Label2_29"
        Me.Label2_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_29.Size = New System.Drawing.Size(40, 17)
        Me.Label2_29.TabIndex = 130
        Me.Label2_29.Text = "W/mK"
        '
        'Label2_20
        '
        Me.Label2_20.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_20.Location = New System.Drawing.Point(667, 96)
        Me.Label2_20.Name = "Label2_20"
        Me.Label2_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_20.Size = New System.Drawing.Size(33, 17)
        Me.Label2_20.TabIndex = 121
        Me.Label2_20.Text = "-"
        '
        'Label2_19
        '
        Me.Label2_19.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_19.Location = New System.Drawing.Point(667, 64)
        Me.Label2_19.Name = "Label2_19"
        Me.Label2_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_19.Size = New System.Drawing.Size(33, 17)
        Me.Label2_19.TabIndex = 120
        Me.Label2_19.Text = "-"
        '
        'Label2_18
        '
        Me.Label2_18.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_18.Location = New System.Drawing.Point(666, 32)
        Me.Label2_18.Name = "Label2_18"
        Me.Label2_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_18.Size = New System.Drawing.Size(33, 17)
        Me.Label2_18.TabIndex = 119
        Me.Label2_18.Text = "-"
        '
        'Label2_13
        '
        Me.Label2_13.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_13.ForeColor = System.Drawing.SystemColors.ControlText
    End Sub

#End Region 

End Class
