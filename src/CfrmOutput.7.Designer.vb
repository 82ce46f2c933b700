Partial Class CfrmOutput
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
		Me._Check13_7.Name = "_Check13_7"
		Me._Check13_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check13_7.Size = New System.Drawing.Size(57, 17)
		Me._Check13_7.TabIndex = 73
		Me._Check13_7.Text = "SFDMI"
		Me._Check13_7.UseVisualStyleBackColor = False
		Me._Check13_7.Visible = False
		Me._Check13_8.BackColor = System.Drawing.SystemColors.Control
		Me._Check13_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check13_8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check13_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check13.SetIndex(Me._Check13_8, CType(8, Short))
		Me._Check13_8.Location = New System.Drawing.Point(200, 48)
		Me._Check13_8.Name = "_Check13_8"
		Me._Check13_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check13_8.Size = New System.Drawing.Size(65, 17)
		Me._Check13_8.TabIndex = 74
		Me._Check13_8.Text = "SFDMA"
		Me._Check13_8.UseVisualStyleBackColor = False
		Me._Check13_8.Visible = False
		Me._Check13_9.BackColor = System.Drawing.SystemColors.Control
		Me._Check13_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check13_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check13_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check13.SetIndex(Me._Check13_9, CType(9, Short))
		Me._Check13_9.Location = New System.Drawing.Point(200, 64)
		Me._Check13_9.Name = "_Check13_9"
		Me._Check13_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check13_9.Size = New System.Drawing.Size(65, 17)
		Me._Check13_9.TabIndex = 75
		Me._Check13_9.Text = "SFSDMA"
		Me._Check13_9.UseVisualStyleBackColor = False
		Me._Check13_9.Visible = False
		Me._Check13_10.BackColor = System.Drawing.SystemColors.Control
		Me._Check13_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check13_10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check13_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check13.SetIndex(Me._Check13_10, CType(10, Short))
		Me._Check13_10.Location = New System.Drawing.Point(200, 80)
		Me._Check13_10.Name = "_Check13_10"
		Me._Check13_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check13_10.Size = New System.Drawing.Size(65, 17)
		Me._Check13_10.TabIndex = 76
		Me._Check13_10.Text = "SFSDMI"
		Me._Check13_10.UseVisualStyleBackColor = False
		Me._Check13_10.Visible = False
		Me._Check13_11.BackColor = System.Drawing.SystemColors.Control
		Me._Check13_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check13_11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check13_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check13.SetIndex(Me._Check13_11, CType(11, Short))
		Me._Check13_11.Location = New System.Drawing.Point(200, 96)
		Me._Check13_11.Name = "_Check13_11"
		Me._Check13_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check13_11.Size = New System.Drawing.Size(65, 17)
		Me._Check13_11.TabIndex = 77
		Me._Check13_11.Text = "SAMS"
		Me._Check13_11.UseVisualStyleBackColor = False
		Me._Check13_11.Visible = False
		Me._Check13_12.BackColor = System.Drawing.SystemColors.Control
		Me._Check13_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check13_12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check13_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check13.SetIndex(Me._Check13_12, CType(12, Short))
		Me._Check13_12.Location = New System.Drawing.Point(200, 112)
		Me._Check13_12.Name = "_Check13_12"
		Me._Check13_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check13_12.Size = New System.Drawing.Size(65, 17)
		Me._Check13_12.TabIndex = 78
		Me._Check13_12.Text = "COLCMI"
		Me._Check13_12.UseVisualStyleBackColor = False
		Me._Check13_12.Visible = False
		Me._Check13_13.BackColor = System.Drawing.SystemColors.Control
		Me._Check13_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check13_13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check13_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check13.SetIndex(Me._Check13_13, CType(13, Short))
		Me._Check13_13.Location = New System.Drawing.Point(200, 128)
		Me._Check13_13.Name = "_Check13_13"
		Me._Check13_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check13_13.Size = New System.Drawing.Size(65, 17)
		Me._Check13_13.TabIndex = 79
		Me._Check13_13.Text = "COLCMA"
		Me._Check13_13.UseVisualStyleBackColor = False
		Me._Check13_13.Visible = False
		Me._Check13_14.BackColor = System.Drawing.SystemColors.Control
		Me._Check13_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check13_14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check13_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check13.SetIndex(Me._Check13_14, CType(14, Short))
		Me._Check13_14.Location = New System.Drawing.Point(200, 144)
		Me._Check13_14.Name = "_Check13_14"
		Me._Check13_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check13_14.Size = New System.Drawing.Size(65, 17)
		Me._Check13_14.TabIndex = 80
		Me._Check13_14.Text = "ZAM"
		Me._Check13_14.UseVisualStyleBackColor = False
		Me._Check13_14.Visible = False
		Me._Text9_0.AcceptsReturn = True
		Me._Text9_0.BackColor = System.Drawing.SystemColors.Window
		Me._Text9_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text9_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text9_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text9_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text9.SetIndex(Me._Text9_0, CType(0, Short))
		Me._Text9_0.Location = New System.Drawing.Point(80, 48)
		Me._Text9_0.MaxLength = 0
		Me._Text9_0.Name = "_Text9_0"
		Me._Text9_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text9_0.Size = New System.Drawing.Size(25, 20)
		Me._Text9_0.TabIndex = 81
		Me._Text9_0.Visible = False
		Me._Text9_1.AcceptsReturn = True
		Me._Text9_1.BackColor = System.Drawing.SystemColors.Window
		Me._Text9_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text9_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text9_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text9_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text9.SetIndex(Me._Text9_1, CType(1, Short))
		Me._Text9_1.Location = New System.Drawing.Point(80, 64)
		Me._Text9_1.MaxLength = 0
		Me._Text9_1.Name = "_Text9_1"
		Me._Text9_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text9_1.Size = New System.Drawing.Size(25, 20)
		Me._Text9_1.TabIndex = 82
		Me._Text9_1.Visible = False
		Me._Text9_2.AcceptsReturn = True
		Me._Text9_2.BackColor = System.Drawing.SystemColors.Window
		Me._Text9_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text9_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text9_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text9_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text9.SetIndex(Me._Text9_2, CType(2, Short))
		Me._Text9_2.Location = New System.Drawing.Point(80, 80)
		Me._Text9_2.MaxLength = 0
		Me._Text9_2.Name = "_Text9_2"
		Me._Text9_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text9_2.Size = New System.Drawing.Size(25, 20)
		Me._Text9_2.TabIndex = 83
		Me._Text9_2.Visible = False
		Me._Text9_3.AcceptsReturn = True
		Me._Text9_3.BackColor = System.Drawing.SystemColors.Window
		Me._Text9_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text9_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text9_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text9_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text9.SetIndex(Me._Text9_3, CType(3, Short))
		Me._Text9_3.Location = New System.Drawing.Point(80, 96)
		Me._Text9_3.MaxLength = 0
		Me._Text9_3.Name = "_Text9_3"
		Me._Text9_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text9_3.Size = New System.Drawing.Size(25, 20)
		Me._Text9_3.TabIndex = 84
		Me._Text9_3.Visible = False
		Me._Text9_4.AcceptsReturn = True
		Me._Text9_4.BackColor = System.Drawing.SystemColors.Window
		Me._Text9_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text9_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text9_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text9_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text9.SetIndex(Me._Text9_4, CType(4, Short))
		Me._Text9_4.Location = New System.Drawing.Point(80, 112)
		Me._Text9_4.MaxLength = 0
		Me._Text9_4.Name = "_Text9_4"
		Me._Text9_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text9_4.Size = New System.Drawing.Size(25, 20)
		Me._Text9_4.TabIndex = 85
		Me._Text9_4.Visible = False
		Me._Text9_5.AcceptsReturn = True
		Me._Text9_5.BackColor = System.Drawing.SystemColors.Window
		Me._Text9_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text9_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text9_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text9_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text9.SetIndex(Me._Text9_5, CType(5, Short))
		Me._Text9_5.Location = New System.Drawing.Point(80, 128)
		Me._Text9_5.MaxLength = 0
		Me._Text9_5.Name = "_Text9_5"
		Me._Text9_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text9_5.Size = New System.Drawing.Size(25, 20)
		Me._Text9_5.TabIndex = 86
		Me._Text9_5.Visible = False
		Me._Text9_6.AcceptsReturn = True
		Me._Text9_6.BackColor = System.Drawing.SystemColors.Window
		Me._Text9_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text9_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text9_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text9_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text9.SetIndex(Me._Text9_6, CType(6, Short))
		Me._Text9_6.Location = New System.Drawing.Point(80, 144)
		Me._Text9_6.MaxLength = 0
		Me._Text9_6.Name = "_Text9_6"
		Me._Text9_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text9_6.Size = New System.Drawing.Size(25, 20)
		Me._Text9_6.TabIndex = 87
		Me._Text9_6.Visible = False
		Me._Text9_7.AcceptsReturn = True
		Me._Text9_7.BackColor = System.Drawing.SystemColors.Window
		Me._Text9_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text9_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text9_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text9_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text9.SetIndex(Me._Text9_7, CType(7, Short))
		Me._Text9_7.Location = New System.Drawing.Point(80, 160)
		Me._Text9_7.MaxLength = 0
		Me._Text9_7.Name = "_Text9_7"
		Me._Text9_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text9_7.Size = New System.Drawing.Size(25, 20)
		Me._Text9_7.TabIndex = 88
		Me._Text9_7.Visible = False
		Me._Text9_8.AcceptsReturn = True
		Me._Text9_8.BackColor = System.Drawing.SystemColors.Window
		Me._Text9_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text9_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text9_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text9_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text9.SetIndex(Me._Text9_8, CType(8, Short))
		Me._Text9_8.Location = New System.Drawing.Point(272, 48)
		Me._Text9_8.MaxLength = 0
		Me._Text9_8.Name = "_Text9_8"
		Me._Text9_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text9_8.Size = New System.Drawing.Size(25, 20)
		Me._Text9_8.TabIndex = 89
		Me._Text9_8.Visible = False
		Me._Text9_9.AcceptsReturn = True
		Me._Text9_9.BackColor = System.Drawing.SystemColors.Window
		Me._Text9_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text9_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text9_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text9_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text9.SetIndex(Me._Text9_9, CType(9, Short))
		Me._Text9_9.Location = New System.Drawing.Point(272, 64)
		Me._Text9_9.MaxLength = 0
		Me._Text9_9.Name = "_Text9_9"
		Me._Text9_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text9_9.Size = New System.Drawing.Size(25, 20)
		Me._Text9_9.TabIndex = 90
		Me._Text9_9.Visible = False
		Me._Text9_10.AcceptsReturn = True
		Me._Text9_10.BackColor = System.Drawing.SystemColors.Window
		Me._Text9_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text9_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text9_10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text9_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text9.SetIndex(Me._Text9_10, CType(10, Short))
		Me._Text9_10.Location = New System.Drawing.Point(272, 80)
		Me._Text9_10.MaxLength = 0
		Me._Text9_10.Name = "_Text9_10"
		Me._Text9_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text9_10.Size = New System.Drawing.Size(25, 20)
		Me._Text9_10.TabIndex = 91
		Me._Text9_10.Visible = False
		Me._Text9_11.AcceptsReturn = True
		Me._Text9_11.BackColor = System.Drawing.SystemColors.Window
		Me._Text9_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text9_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text9_11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text9_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text9.SetIndex(Me._Text9_11, CType(11, Short))
		Me._Text9_11.Location = New System.Drawing.Point(272, 96)
		Me._Text9_11.MaxLength = 0
		Me._Text9_11.Name = "_Text9_11"
		Me._Text9_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text9_11.Size = New System.Drawing.Size(25, 20)
		Me._Text9_11.TabIndex = 92
		Me._Text9_11.Visible = False
		Me._Text9_12.AcceptsReturn = True
		Me._Text9_12.BackColor = System.Drawing.SystemColors.Window
		Me._Text9_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text9_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text9_12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text9_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text9.SetIndex(Me._Text9_12, CType(12, Short))
		Me._Text9_12.Location = New System.Drawing.Point(272, 112)
		Me._Text9_12.MaxLength = 0
		Me._Text9_12.Name = "_Text9_12"
		Me._Text9_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text9_12.Size = New System.Drawing.Size(25, 20)
		Me._Text9_12.TabIndex = 93
		Me._Text9_12.Visible = False
		Me._Text9_13.AcceptsReturn = True
		Me._Text9_13.BackColor = System.Drawing.SystemColors.Window
		Me._Text9_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text9_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text9_13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text9_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text9.SetIndex(Me._Text9_13, CType(13, Short))
		Me._Text9_13.Location = New System.Drawing.Point(272, 128)
		Me._Text9_13.MaxLength = 0
		Me._Text9_13.Name = "_Text9_13"
		Me._Text9_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text9_13.Size = New System.Drawing.Size(25, 20)
		Me._Text9_13.TabIndex = 94
		Me._Text9_13.Visible = False
		Me._Text9_14.AcceptsReturn = True
		Me._Text9_14.BackColor = System.Drawing.SystemColors.Window
		Me._Text9_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text9_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text9_14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text9_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text9.SetIndex(Me._Text9_14, CType(14, Short))
		Me._Text9_14.Location = New System.Drawing.Point(272, 144)
		Me._Text9_14.MaxLength = 0
		Me._Text9_14.Name = "_Text9_14"
		Me._Text9_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text9_14.Size = New System.Drawing.Size(25, 20)
		Me._Text9_14.TabIndex = 95
		Me._Text9_14.Visible = False
		Me._Text10_0.AcceptsReturn = True
		Me._Text10_0.BackColor = System.Drawing.SystemColors.Window
		Me._Text10_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text10_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text10_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text10_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text10.SetIndex(Me._Text10_0, CType(0, Short))
		Me._Text10_0.Location = New System.Drawing.Point(128, 48)
		Me._Text10_0.MaxLength = 0
		Me._Text10_0.Name = "_Text10_0"
		Me._Text10_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text10_0.Size = New System.Drawing.Size(25, 20)
		Me._Text10_0.TabIndex = 96
		Me._Text10_0.Visible = False
		Me._Text10_1.AcceptsReturn = True
		Me._Text10_1.BackColor = System.Drawing.SystemColors.Window
		Me._Text10_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text10_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text10_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text10_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text10.SetIndex(Me._Text10_1, CType(1, Short))
		Me._Text10_1.Location = New System.Drawing.Point(128, 64)
		Me._Text10_1.MaxLength = 0
		Me._Text10_1.Name = "_Text10_1"
		Me._Text10_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text10_1.Size = New System.Drawing.Size(25, 20)
		Me._Text10_1.TabIndex = 97
		Me._Text10_1.Visible = False
		Me._Text10_2.AcceptsReturn = True
		Me._Text10_2.BackColor = System.Drawing.SystemColors.Window
		Me._Text10_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text10_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text10_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text10_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text10.SetIndex(Me._Text10_2, CType(2, Short))
		Me._Text10_2.Location = New System.Drawing.Point(128, 80)
		Me._Text10_2.MaxLength = 0
		Me._Text10_2.Name = "_Text10_2"
		Me._Text10_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text10_2.Size = New System.Drawing.Size(25, 20)
		Me._Text10_2.TabIndex = 98
		Me._Text10_2.Visible = False
		Me._Text10_3.AcceptsReturn = True
		Me._Text10_3.BackColor = System.Drawing.SystemColors.Window
		Me._Text10_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text10_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text10_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text10_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text10.SetIndex(Me._Text10_3, CType(3, Short))
		Me._Text10_3.Location = New System.Drawing.Point(128, 96)
		Me._Text10_3.MaxLength = 0
		Me._Text10_3.Name = "_Text10_3"
		Me._Text10_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text10_3.Size = New System.Drawing.Size(25, 20)
		Me._Text10_3.TabIndex = 99
		Me._Text10_3.Visible = False
		Me._Text10_4.AcceptsReturn = True
		Me._Text10_4.BackColor = System.Drawing.SystemColors.Window
		Me._Text10_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text10_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text10_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text10_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text10.SetIndex(Me._Text10_4, CType(4, Short))
		Me._Text10_4.Location = New System.Drawing.Point(128, 112)
		Me._Text10_4.MaxLength = 0
		Me._Text10_4.Name = "_Text10_4"
		Me._Text10_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text10_4.Size = New System.Drawing.Size(25, 20)
		Me._Text10_4.TabIndex = 100
		Me._Text10_4.Visible = False
		Me._Text10_5.AcceptsReturn = True
		Me._Text10_5.BackColor = System.Drawing.SystemColors.Window
		Me._Text10_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text10_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text10_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text10_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text10.SetIndex(Me._Text10_5, CType(5, Short))
		Me._Text10_5.Location = New System.Drawing.Point(128, 128)
		Me._Text10_5.MaxLength = 0
		Me._Text10_5.Name = "_Text10_5"
		Me._Text10_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text10_5.Size = New System.Drawing.Size(25, 20)
		Me._Text10_5.TabIndex = 101
		Me._Text10_5.Visible = False
		Me._Text10_6.AcceptsReturn = True
		Me._Text10_6.BackColor = System.Drawing.SystemColors.Window
		Me._Text10_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text10_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text10_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text10_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text10.SetIndex(Me._Text10_6, CType(6, Short))
		Me._Text10_6.Location = New System.Drawing.Point(128, 144)
		Me._Text10_6.MaxLength = 0
		Me._Text10_6.Name = "_Text10_6"
		Me._Text10_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text10_6.Size = New System.Drawing.Size(25, 20)
		Me._Text10_6.TabIndex = 102
		Me._Text10_6.Visible = False
		Me._Text10_7.AcceptsReturn = True
		Me._Text10_7.BackColor = System.Drawing.SystemColors.Window
		Me._Text10_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text10_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text10_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text10_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text10.SetIndex(Me._Text10_7, CType(7, Short))
		Me._Text10_7.Location = New System.Drawing.Point(128, 160)
		Me._Text10_7.MaxLength = 0
		Me._Text10_7.Name = "_Text10_7"
		Me._Text10_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text10_7.Size = New System.Drawing.Size(25, 20)
		Me._Text10_7.TabIndex = 103
		Me._Text10_7.Visible = False
		Me._Text10_8.AcceptsReturn = True
		Me._Text10_8.BackColor = System.Drawing.SystemColors.Window
		Me._Text10_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text10_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text10_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text10_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text10.SetIndex(Me._Text10_8, CType(8, Short))
		Me._Text10_8.Location = New System.Drawing.Point(320, 48)
		Me._Text10_8.MaxLength = 0
		Me._Text10_8.Name = "_Text10_8"
		Me._Text10_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text10_8.Size = New System.Drawing.Size(25, 20)
		Me._Text10_8.TabIndex = 104
		Me._Text10_8.Visible = False
		Me._Text10_9.AcceptsReturn = True
		Me._Text10_9.BackColor = System.Drawing.SystemColors.Window
		Me._Text10_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text10_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text10_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text10_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text10.SetIndex(Me._Text10_9, CType(9, Short))
		Me._Text10_9.Location = New System.Drawing.Point(320, 64)
		Me._Text10_9.MaxLength = 0
		Me._Text10_9.Name = "_Text10_9"
		Me._Text10_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text10_9.Size = New System.Drawing.Size(25, 20)
		Me._Text10_9.TabIndex = 105
		Me._Text10_9.Visible = False
		Me._Text10_10.AcceptsReturn = True
		Me._Text10_10.BackColor = System.Drawing.SystemColors.Window
		Me._Text10_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text10_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text10_10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text10_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text10.SetIndex(Me._Text10_10, CType(10, Short))
		Me._Text10_10.Location = New System.Drawing.Point(320, 80)
		Me._Text10_10.MaxLength = 0
		Me._Text10_10.Name = "_Text10_10"
		Me._Text10_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text10_10.Size = New System.Drawing.Size(25, 20)
		Me._Text10_10.TabIndex = 106
		Me._Text10_10.Visible = False
		Me._Text10_11.AcceptsReturn = True
		Me._Text10_11.BackColor = System.Drawing.SystemColors.Window
		Me._Text10_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text10_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text10_11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text10_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text10.SetIndex(Me._Text10_11, CType(11, Short))
		Me._Text10_11.Location = New System.Drawing.Point(320, 96)
		Me._Text10_11.MaxLength = 0
		Me._Text10_11.Name = "_Text10_11"
		Me._Text10_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text10_11.Size = New System.Drawing.Size(25, 20)
		Me._Text10_11.TabIndex = 107
		Me._Text10_11.Visible = False
		Me._Text10_12.AcceptsReturn = True
		Me._Text10_12.BackColor = System.Drawing.SystemColors.Window
		Me._Text10_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text10_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text10_12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text10_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text10.SetIndex(Me._Text10_12, CType(12, Short))
		Me._Text10_12.Location = New System.Drawing.Point(320, 112)
		Me._Text10_12.MaxLength = 0
		Me._Text10_12.Name = "_Text10_12"
		Me._Text10_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text10_12.Size = New System.Drawing.Size(25, 20)
		Me._Text10_12.TabIndex = 108
		Me._Text10_12.Visible = False
		Me._Text10_13.AcceptsReturn = True
		Me._Text10_13.BackColor = System.Drawing.SystemColors.Window
		Me._Text10_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text10_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text10_13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text10_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text10.SetIndex(Me._Text10_13, CType(13, Short))
		Me._Text10_13.Location = New System.Drawing.Point(320, 128)
		Me._Text10_13.MaxLength = 0
		Me._Text10_13.Name = "_Text10_13"
		Me._Text10_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text10_13.Size = New System.Drawing.Size(25, 20)
		Me._Text10_13.TabIndex = 109
		Me._Text10_13.Visible = False
		Me._Text10_14.AcceptsReturn = True
		Me._Text10_14.BackColor = System.Drawing.SystemColors.Window
		Me._Text10_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text10_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text10_14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text10_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text10.SetIndex(Me._Text10_14, CType(14, Short))
		Me._Text10_14.Location = New System.Drawing.Point(320, 144)
		Me._Text10_14.MaxLength = 0
		Me._Text10_14.Name = "_Text10_14"
		Me._Text10_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text10_14.Size = New System.Drawing.Size(25, 20)
		Me._Text10_14.TabIndex = 110
		Me._Text10_14.Visible = False
		Me.Frame7.BackColor = System.Drawing.SystemColors.Control
		Me.Frame7.Controls.Add(Me._cmdSelectAllSolute_1)
		Me.Frame7.Controls.Add(Me._cmdSelectAllSolute_0)
		Me.Frame7.Controls.Add(Me._Check14_31)
		Me.Frame7.Controls.Add(Me._Check14_30)
		Me.Frame7.Controls.Add(Me._Check14_29)
		Me.Frame7.Controls.Add(Me._Check14_28)
		Me.Frame7.Controls.Add(Me._Check14_27)
		Me.Frame7.Controls.Add(Me._Check14_26)
		Me.Frame7.Controls.Add(Me._Check14_25)
		Me.Frame7.Controls.Add(Me._Check14_24)
		Me.Frame7.Controls.Add(Me._Check14_23)
		Me.Frame7.Controls.Add(Me._Check14_22)
		Me.Frame7.Controls.Add(Me._Check14_21)
		Me.Frame7.Controls.Add(Me._Check14_20)
		Me.Frame7.Controls.Add(Me._Check14_19)
		Me.Frame7.Controls.Add(Me._Check14_18)
		Me.Frame7.Controls.Add(Me._Check14_17)
		Me.Frame7.Controls.Add(Me._Check14_16)
		Me.Frame7.Controls.Add(Me._Check14_15)
		Me.Frame7.Controls.Add(Me._Check14_14)
		Me.Frame7.Controls.Add(Me._Check14_13)
		Me.Frame7.Controls.Add(Me._Check14_12)
		Me.Frame7.Controls.Add(Me._Check14_11)
		Me.Frame7.Controls.Add(Me._Check14_10)
		Me.Frame7.Controls.Add(Me._Check14_9)
		Me.Frame7.Controls.Add(Me._Check14_8)
		Me.Frame7.Controls.Add(Me._Check14_7)
		Me.Frame7.Controls.Add(Me._Check14_6)
		Me.Frame7.Controls.Add(Me._Check14_5)
		Me.Frame7.Controls.Add(Me._Check14_4)
		Me.Frame7.Controls.Add(Me._Check14_3)
		Me.Frame7.Controls.Add(Me._Check14_2)
		Me.Frame7.Controls.Add(Me._Check14_1)
		Me.Frame7.Controls.Add(Me._Check14_0)
		Me.Frame7.Controls.Add(Me.Command3)
		Me.Frame7.Controls.Add(Me.Label9)
		Me.Frame7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame7.Location = New System.Drawing.Point(464, 24)
		Me.Frame7.Name = "Frame7"
		Me.Frame7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame7.Size = New System.Drawing.Size(209, 305)
		Me.Frame7.TabIndex = 111
		Me.Frame7.TabStop = False
		Me.Frame7.Text = "Solute"
		Me._cmdSelectAllSolute_1.BackColor = System.Drawing.SystemColors.Control
		Me._cmdSelectAllSolute_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdSelectAllSolute_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdSelectAllSolute_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSelectAllSolute.SetIndex(Me._cmdSelectAllSolute_1, CType(1, Short))
		Me._cmdSelectAllSolute_1.Location = New System.Drawing.Point(136, 240)
		Me._cmdSelectAllSolute_1.Name = "_cmdSelectAllSolute_1"
		Me._cmdSelectAllSolute_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdSelectAllSolute_1.Size = New System.Drawing.Size(65, 25)
		Me._cmdSelectAllSolute_1.TabIndex = 241
		Me._cmdSelectAllSolute_1.Text = "&Unselect all"
		Me._cmdSelectAllSolute_1.UseVisualStyleBackColor = False
		Me._cmdSelectAllSolute_0.BackColor = System.Drawing.SystemColors.Control
		Me._cmdSelectAllSolute_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdSelectAllSolute_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdSelectAllSolute_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSelectAllSolute.SetIndex(Me._cmdSelectAllSolute_0, CType(0, Short))
		Me._cmdSelectAllSolute_0.Location = New System.Drawing.Point(136, 272)
		Me._cmdSelectAllSolute_0.Name = "_cmdSelectAllSolute_0"
		Me._cmdSelectAllSolute_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdSelectAllSolute_0.Size = New System.Drawing.Size(65, 25)
		Me._cmdSelectAllSolute_0.TabIndex = 240
		Me._cmdSelectAllSolute_0.Text = "&Select all"
		Me._cmdSelectAllSolute_0.UseVisualStyleBackColor = False
		Me._Check14_31.BackColor = System.Drawing.SystemColors.Control
		Me._Check14_31.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check14_31.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check14_31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check14.SetIndex(Me._Check14_31, CType(31, Short))
		Me._Check14_31.Location = New System.Drawing.Point(280, 160)
		Me._Check14_31.Name = "_Check14_31"
		Me._Check14_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check14_31.Size = New System.Drawing.Size(73, 17)
		Me._Check14_31.TabIndex = 145
		Me._Check14_31.Text = "TIMMOB"
		Me._Check14_31.UseVisualStyleBackColor = False
		Me._Check14_31.Visible = False
		Me._Check14_30.BackColor = System.Drawing.SystemColors.Control
		Me._Check14_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check14_30.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check14_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check14.SetIndex(Me._Check14_30, CType(30, Short))
		Me._Check14_30.Location = New System.Drawing.Point(280, 128)
		Me._Check14_30.Name = "_Check14_30"
		Me._Check14_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check14_30.Size = New System.Drawing.Size(73, 17)
		Me._Check14_30.TabIndex = 144
		Me._Check14_30.Text = "PC"
		Me._Check14_30.UseVisualStyleBackColor = False
		Me._Check14_30.Visible = False
		Me._Check14_29.BackColor = System.Drawing.SystemColors.Control
		Me._Check14_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check14_29.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check14_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check14.SetIndex(Me._Check14_29, CType(29, Short))
		Me._Check14_29.Location = New System.Drawing.Point(264, 144)
		Me._Check14_29.Name = "_Check14_29"
		Me._Check14_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check14_29.Size = New System.Drawing.Size(89, 17)
		Me._Check14_29.TabIndex = 143
		Me._Check14_29.Text = "GENERATE"
		Me._Check14_29.UseVisualStyleBackColor = False
		Me._Check14_29.Visible = False
		Me._Check14_28.BackColor = System.Drawing.SystemColors.Control
		Me._Check14_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check14_28.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check14_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check14.SetIndex(Me._Check14_28, CType(28, Short))
		Me._Check14_28.Location = New System.Drawing.Point(16, 208)
		Me._Check14_28.Name = "_Check14_28"
		Me._Check14_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check14_28.Size = New System.Drawing.Size(73, 17)
		Me._Check14_28.TabIndex = 142
		Me._Check14_28.Text = "SSTOT"
		Me._Check14_28.UseVisualStyleBackColor = False
		Me._Check14_27.BackColor = System.Drawing.SystemColors.Control
		Me._Check14_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check14_27.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check14_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check14.SetIndex(Me._Check14_27, CType(27, Short))
		Me._Check14_27.Location = New System.Drawing.Point(16, 192)
		Me._Check14_27.Name = "_Check14_27"
		Me._Check14_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check14_27.Size = New System.Drawing.Size(73, 17)
		Me._Check14_27.TabIndex = 141
		Me._Check14_27.Text = "SSRAT"
		Me._Check14_27.UseVisualStyleBackColor = False
		Me._Check14_26.BackColor = System.Drawing.SystemColors.Control
		Me._Check14_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check14_26.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check14_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check14.SetIndex(Me._Check14_26, CType(26, Short))
		Me._Check14_26.Location = New System.Drawing.Point(16, 176)
		Me._Check14_26.Name = "_Check14_26"
		Me._Check14_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check14_26.Size = New System.Drawing.Size(73, 17)
		Me._Check14_26.TabIndex = 140
		Me._Check14_26.Text = "TDEC"
		Me._Check14_26.UseVisualStyleBackColor = False
		Me._Check14_25.BackColor = System.Drawing.SystemColors.Control
		Me._Check14_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check14_25.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check14_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check14.SetIndex(Me._Check14_25, CType(25, Short))
		Me._Check14_25.Location = New System.Drawing.Point(16, 160)
		Me._Check14_25.Name = "_Check14_25"
		Me._Check14_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check14_25.Size = New System.Drawing.Size(73, 17)
		Me._Check14_25.TabIndex = 139
		Me._Check14_25.Text = "ELOSS"
		Me._Check14_25.UseVisualStyleBackColor = False
		Me._Check14_24.BackColor = System.Drawing.SystemColors.Control
		Me._Check14_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check14_24.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check14_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check14.SetIndex(Me._Check14_24, CType(24, Short))
		Me._Check14_24.Location = New System.Drawing.Point(16, 144)
		Me._Check14_24.Name = "_Check14_24"
		Me._Check14_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check14_24.Size = New System.Drawing.Size(89, 17)
		Me._Check14_24.TabIndex = 138
		Me._Check14_24.Text = "CDEG"
		Me._Check14_24.UseVisualStyleBackColor = False
		Me._Check14_23.BackColor = System.Drawing.SystemColors.Control
		Me._Check14_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check14_23.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check14_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check14.SetIndex(Me._Check14_23, CType(23, Short))
		Me._Check14_23.Location = New System.Drawing.Point(96, 128)
		Me._Check14_23.Name = "_Check14_23"
		Me._Check14_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check14_23.Size = New System.Drawing.Size(73, 17)
		Me._Check14_23.TabIndex = 137
		Me._Check14_23.Text = "SAMS"
		Me._Check14_23.UseVisualStyleBackColor = False
		Me._Check14_22.BackColor = System.Drawing.SystemColors.Control
		Me._Check14_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check14_22.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check14_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check14.SetIndex(Me._Check14_22, CType(22, Short))
		Me._Check14_22.Location = New System.Drawing.Point(96, 112)
		Me._Check14_22.Name = "_Check14_22"
		Me._Check14_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check14_22.Size = New System.Drawing.Size(73, 17)
		Me._Check14_22.TabIndex = 136
		Me._Check14_22.Text = "TUPT"
		Me._Check14_22.UseVisualStyleBackColor = False
		Me._Check14_21.BackColor = System.Drawing.SystemColors.Control
		Me._Check14_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check14_21.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check14_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check14.SetIndex(Me._Check14_21, CType(21, Short))
		Me._Check14_21.Location = New System.Drawing.Point(312, 144)
		Me._Check14_21.Name = "_Check14_21"
		Me._Check14_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check14_21.Size = New System.Drawing.Size(73, 17)
		Me._Check14_21.TabIndex = 135
		Me._Check14_21.Text = "CFDRS"
		Me._Check14_21.UseVisualStyleBackColor = False
		Me._Check14_21.Visible = False
		Me._Check14_20.BackColor = System.Drawing.SystemColors.Control
		Me._Check14_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check14_20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check14_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check14.SetIndex(Me._Check14_20, CType(20, Short))
		Me._Check14_20.Location = New System.Drawing.Point(312, 128)
		Me._Check14_20.Name = "_Check14_20"
		Me._Check14_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check14_20.Size = New System.Drawing.Size(89, 17)
		Me._Check14_20.TabIndex = 134
		Me._Check14_20.Text = "ACFDRS"
		Me._Check14_20.UseVisualStyleBackColor = False
		Me._Check14_20.Visible = False
		Me._Check14_19.BackColor = System.Drawing.SystemColors.Control
		Me._Check14_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check14_19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check14_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check14.SetIndex(Me._Check14_19, CType(19, Short))
		Me._Check14_19.Location = New System.Drawing.Point(312, 112)
		Me._Check14_19.Name = "_Check14_19"
		Me._Check14_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check14_19.Size = New System.Drawing.Size(89, 17)
		Me._Check14_19.TabIndex = 133
		Me._Check14_19.Text = "ACFDRAIN"
		Me._Check14_19.UseVisualStyleBackColor = False
		Me._Check14_19.Visible = False
		Me._Check14_18.BackColor = System.Drawing.SystemColors.Control
		Me._Check14_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check14_18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check14_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check14.SetIndex(Me._Check14_18, CType(18, Short))
		Me._Check14_18.Location = New System.Drawing.Point(312, 96)
		Me._Check14_18.Name = "_Check14_18"
		Me._Check14_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check14_18.Size = New System.Drawing.Size(89, 17)
		Me._Check14_18.TabIndex = 132
		Me._Check14_18.Text = "CFDRAIN"
		Me._Check14_18.UseVisualStyleBackColor = False
		Me._Check14_18.Visible = False
		Me._Check14_17.BackColor = System.Drawing.SystemColors.Control
		Me._Check14_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check14_17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check14_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check14.SetIndex(Me._Check14_17, CType(17, Short))
		Me._Check14_17.Location = New System.Drawing.Point(312, 80)
		Me._Check14_17.Name = "_Check14_17"
		Me._Check14_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check14_17.Size = New System.Drawing.Size(89, 17)
		Me._Check14_17.TabIndex = 131
		Me._Check14_17.Text = "TCOLLMI"
		Me._Check14_17.UseVisualStyleBackColor = False
		Me._Check14_17.Visible = False
		Me._Check14_16.BackColor = System.Drawing.SystemColors.Control
		Me._Check14_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check14_16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check14_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check14.SetIndex(Me._Check14_16, CType(16, Short))
		Me._Check14_16.Location = New System.Drawing.Point(312, 64)
		Me._Check14_16.Name = "_Check14_16"
		Me._Check14_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check14_16.Size = New System.Drawing.Size(89, 17)
		Me._Check14_16.TabIndex = 130
		Me._Check14_16.Text = "TCOLLMA"
		Me._Check14_16.UseVisualStyleBackColor = False
		Me._Check14_16.Visible = False
		Me._Check14_15.BackColor = System.Drawing.SystemColors.Control
		Me._Check14_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check14_15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check14_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check14.SetIndex(Me._Check14_15, CType(15, Short))
		Me._Check14_15.Location = New System.Drawing.Point(312, 48)
		Me._Check14_15.Name = "_Check14_15"
		Me._Check14_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check14_15.Size = New System.Drawing.Size(73, 17)
		Me._Check14_15.TabIndex = 129
		Me._Check14_15.Text = "ACFOUT"
		Me._Check14_15.UseVisualStyleBackColor = False
		Me._Check14_15.Visible = False
		Me._Check14_14.BackColor = System.Drawing.SystemColors.Control
		Me._Check14_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check14_14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check14_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check14.SetIndex(Me._Check14_14, CType(14, Short))
		Me._Check14_14.Location = New System.Drawing.Point(312, 32)
		Me._Check14_14.Name = "_Check14_14"
		Me._Check14_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check14_14.Size = New System.Drawing.Size(73, 17)
		Me._Check14_14.TabIndex = 128
		Me._Check14_14.Text = "CFOUT"
		Me._Check14_14.UseVisualStyleBackColor = False
		Me._Check14_14.Visible = False
		Me._Check14_13.BackColor = System.Drawing.SystemColors.Control
		Me._Check14_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check14_13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check14_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check14.SetIndex(Me._Check14_13, CType(13, Short))
	End Sub
#End Region
End Class
