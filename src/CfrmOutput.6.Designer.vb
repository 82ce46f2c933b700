Partial Friend Class CfrmOutput
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Me._SSTab1_TabPage2.Controls.Add(_Text6_1)
        Me._SSTab1_TabPage2.Controls.Add(_Text6_2)
        Me._SSTab1_TabPage2.Controls.Add(_Text6_3)
        Me._SSTab1_TabPage2.Controls.Add(_Text6_4)
        Me._SSTab1_TabPage2.Controls.Add(_Text6_5)
        Me._SSTab1_TabPage2.Controls.Add(_Text6_6)
        Me._SSTab1_TabPage2.Controls.Add(_Check10_7)
        Me._SSTab1_TabPage2.Controls.Add(_Text5_7)
        Me._SSTab1_TabPage2.Controls.Add(_Text6_7)
        Me._SSTab1_TabPage2.Controls.Add(_Check10_8)
        Me._SSTab1_TabPage2.Controls.Add(_Text5_8)
        Me._SSTab1_TabPage2.Controls.Add(_Text6_8)
        Me._SSTab1_TabPage2.Controls.Add(_lstOutputs_1)
        Me._SSTab1_TabPage2.Controls.Add(_lstLayers_1)
        Me._SSTab1_TabPage2.Location = New System.Drawing.Point(4, 18)
        Me._SSTab1_TabPage2.Name = "_SSTab1_TabPage2"
        Me._SSTab1_TabPage2.Size = New System.Drawing.Size(681, 315)
        Me._SSTab1_TabPage2.TabIndex = 2
        Me._SSTab1_TabPage2.Text = "Misc. (other)"
        Me.txtHorizons2.BackColor = System.Drawing.SystemColors.Window
        Me.txtHorizons2.Location = New System.Drawing.Point(255, 91)
        Me.txtHorizons2.Multiline = True
        Me.txtHorizons2.Name = "txtHorizons2"
        Me.txtHorizons2.ReadOnly = True
        Me.txtHorizons2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtHorizons2.Size = New System.Drawing.Size(182, 111)
        Me.txtHorizons2.TabIndex = 284
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(104, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(81, 17)
        Me.Label4.TabIndex = 54
        Me.Label4.Text = "Layer  to  Layer"
        Me.Label4.Visible = False
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(16, 32)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(89, 17)
        Me.Label13.TabIndex = 224
        Me.Label13.Text = "Outputs:"
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(152, 32)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(105, 17)
        Me.Label14.TabIndex = 225
        Me.Label14.Text = "Selected layers:"
        Me._lblSelectedLayers_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblSelectedLayers_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._lblSelectedLayers_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSelectedLayers_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSelectedLayers_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelectedLayers.SetIndex(Me._lblSelectedLayers_1, CType(1, Short))
        Me._lblSelectedLayers_1.Location = New System.Drawing.Point(256, 224)
        Me._lblSelectedLayers_1.Name = "_lblSelectedLayers_1"
        Me._lblSelectedLayers_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSelectedLayers_1.Size = New System.Drawing.Size(201, 105)
        Me._lblSelectedLayers_1.TabIndex = 235
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(253, 49)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(193, 52)
        Me.Label20.TabIndex = 243
        Me.Label20.Text = "For selection of multiple output layers, use Ctrl and Shift keys according to Win" & _
        "dows conventions."
        Me.Frame9.BackColor = System.Drawing.SystemColors.Control
        Me.Frame9.Controls.Add(_Check11_0)
        Me.Frame9.Controls.Add(_Check11_3)
        Me.Frame9.Controls.Add(_Check11_2)
        Me.Frame9.Controls.Add(_Check11_1)
        Me.Frame9.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame9.Location = New System.Drawing.Point(483, 19)
        Me.Frame9.Name = "Frame9"
        Me.Frame9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame9.Size = New System.Drawing.Size(154, 89)
        Me.Frame9.TabIndex = 260
        Me.Frame9.TabStop = False
        Me.Frame9.Text = "Temperature and radiation"
        Me._Check11_0.BackColor = System.Drawing.SystemColors.Control
        Me._Check11_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check11_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check11_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check11.SetIndex(Me._Check11_0, CType(0, Short))
        Me._Check11_0.Location = New System.Drawing.Point(6, 21)
        Me._Check11_0.Name = "_Check11_0"
        Me._Check11_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check11_0.Size = New System.Drawing.Size(73, 17)
        Me._Check11_0.TabIndex = 62
        Me._Check11_0.Text = "GLOBAL"
        Me._Check11_0.UseVisualStyleBackColor = False
        Me._Check11_3.BackColor = System.Drawing.SystemColors.Control
        Me._Check11_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check11_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check11_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check11.SetIndex(Me._Check11_3, CType(3, Short))
        Me._Check11_3.Location = New System.Drawing.Point(6, 69)
        Me._Check11_3.Name = "_Check11_3"
        Me._Check11_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check11_3.Size = New System.Drawing.Size(73, 17)
        Me._Check11_3.TabIndex = 65
        Me._Check11_3.Text = "TAV"
        Me._Check11_3.UseVisualStyleBackColor = False
        Me._Check11_2.BackColor = System.Drawing.SystemColors.Control
        Me._Check11_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check11_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check11_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check11.SetIndex(Me._Check11_2, CType(2, Short))
        Me._Check11_2.Location = New System.Drawing.Point(6, 53)
        Me._Check11_2.Name = "_Check11_2"
        Me._Check11_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check11_2.Size = New System.Drawing.Size(73, 17)
        Me._Check11_2.TabIndex = 64
        Me._Check11_2.Text = "TMIN"
        Me._Check11_2.UseVisualStyleBackColor = False
        Me._Check11_1.BackColor = System.Drawing.SystemColors.Control
        Me._Check11_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check11_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check11_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check11.SetIndex(Me._Check11_1, CType(1, Short))
        Me._Check11_1.Location = New System.Drawing.Point(6, 37)
        Me._Check11_1.Name = "_Check11_1"
        Me._Check11_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check11_1.Size = New System.Drawing.Size(73, 17)
        Me._Check11_1.TabIndex = 63
        Me._Check11_1.Text = "TMAX"
        Me._Check11_1.UseVisualStyleBackColor = False
        Me._Check10_0.BackColor = System.Drawing.SystemColors.Control
        Me._Check10_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check10_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check10_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check10.SetIndex(Me._Check10_0, CType(0, Short))
        Me._Check10_0.Location = New System.Drawing.Point(24, 56)
        Me._Check10_0.Name = "_Check10_0"
        Me._Check10_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check10_0.Size = New System.Drawing.Size(73, 13)
        Me._Check10_0.TabIndex = 40
        Me._Check10_0.Text = "TEMP"
        Me._Check10_0.UseVisualStyleBackColor = False
        Me._Check10_0.Visible = False
        Me._Check10_1.BackColor = System.Drawing.SystemColors.Control
        Me._Check10_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check10_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check10_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check10.SetIndex(Me._Check10_1, CType(1, Short))
        Me._Check10_1.Location = New System.Drawing.Point(24, 72)
        Me._Check10_1.Name = "_Check10_1"
        Me._Check10_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check10_1.Size = New System.Drawing.Size(73, 13)
        Me._Check10_1.TabIndex = 41
        Me._Check10_1.Text = "SOLMIC"
        Me._Check10_1.UseVisualStyleBackColor = False
        Me._Check10_1.Visible = False
        Me._Check10_2.BackColor = System.Drawing.SystemColors.Control
        Me._Check10_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check10_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check10_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check10.SetIndex(Me._Check10_2, CType(2, Short))
        Me._Check10_2.Location = New System.Drawing.Point(24, 88)
        Me._Check10_2.Name = "_Check10_2"
        Me._Check10_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check10_2.Size = New System.Drawing.Size(73, 13)
        Me._Check10_2.TabIndex = 42
        Me._Check10_2.Text = "SOLMAC"
        Me._Check10_2.UseVisualStyleBackColor = False
        Me._Check10_2.Visible = False
        Me._Check10_3.BackColor = System.Drawing.SystemColors.Control
        Me._Check10_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check10_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check10_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check10.SetIndex(Me._Check10_3, CType(3, Short))
        Me._Check10_3.Location = New System.Drawing.Point(24, 104)
        Me._Check10_3.Name = "_Check10_3"
        Me._Check10_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check10_3.Size = New System.Drawing.Size(73, 13)
        Me._Check10_3.TabIndex = 43
        Me._Check10_3.Text = "SFLOW"
        Me._Check10_3.UseVisualStyleBackColor = False
        Me._Check10_3.Visible = False
        Me._Check10_4.BackColor = System.Drawing.SystemColors.Control
        Me._Check10_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check10_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check10_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check10.SetIndex(Me._Check10_4, CType(4, Short))
        Me._Check10_4.Location = New System.Drawing.Point(24, 120)
        Me._Check10_4.Name = "_Check10_4"
        Me._Check10_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check10_4.Size = New System.Drawing.Size(89, 13)
        Me._Check10_4.TabIndex = 44
        Me._Check10_4.Text = "SFLOWOUT"
        Me._Check10_4.UseVisualStyleBackColor = False
        Me._Check10_4.Visible = False
        Me._Check10_5.BackColor = System.Drawing.SystemColors.Control
        Me._Check10_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check10_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check10_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check10.SetIndex(Me._Check10_5, CType(5, Short))
        Me._Check10_5.Location = New System.Drawing.Point(544, 296)
        Me._Check10_5.Name = "_Check10_5"
        Me._Check10_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check10_5.Size = New System.Drawing.Size(73, 13)
        Me._Check10_5.TabIndex = 45
        Me._Check10_5.Text = "SOLIMOB"
        Me._Check10_5.UseVisualStyleBackColor = False
        Me._Check10_5.Visible = False
        Me._Check10_6.BackColor = System.Drawing.SystemColors.Control
        Me._Check10_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check10_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check10_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check10.SetIndex(Me._Check10_6, CType(6, Short))
        Me._Check10_6.Location = New System.Drawing.Point(24, 136)
        Me._Check10_6.Name = "_Check10_6"
        Me._Check10_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check10_6.Size = New System.Drawing.Size(73, 13)
        Me._Check10_6.TabIndex = 46
        Me._Check10_6.Text = "CEXCH"
        Me._Check10_6.UseVisualStyleBackColor = False
        Me._Check10_6.Visible = False
        Me._Text5_0.AcceptsReturn = True
        Me._Text5_0.BackColor = System.Drawing.SystemColors.Window
        Me._Text5_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Text5_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text5_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text5_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text5.SetIndex(Me._Text5_0, CType(0, Short))
        Me._Text5_0.Location = New System.Drawing.Point(104, 56)
        Me._Text5_0.MaxLength = 0
        Me._Text5_0.Name = "_Text5_0"
        Me._Text5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text5_0.Size = New System.Drawing.Size(25, 20)
        Me._Text5_0.TabIndex = 47
        Me._Text5_0.Visible = False
        Me._Text5_1.AcceptsReturn = True
        Me._Text5_1.BackColor = System.Drawing.SystemColors.Window
        Me._Text5_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Text5_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text5_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text5_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text5.SetIndex(Me._Text5_1, CType(1, Short))
        Me._Text5_1.Location = New System.Drawing.Point(104, 72)
        Me._Text5_1.MaxLength = 0
        Me._Text5_1.Name = "_Text5_1"
        Me._Text5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text5_1.Size = New System.Drawing.Size(25, 20)
        Me._Text5_1.TabIndex = 48
        Me._Text5_1.Visible = False
        Me._Text5_2.AcceptsReturn = True
        Me._Text5_2.BackColor = System.Drawing.SystemColors.Window
        Me._Text5_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Text5_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text5_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text5_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text5.SetIndex(Me._Text5_2, CType(2, Short))
        Me._Text5_2.Location = New System.Drawing.Point(104, 88)
        Me._Text5_2.MaxLength = 0
        Me._Text5_2.Name = "_Text5_2"
        Me._Text5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text5_2.Size = New System.Drawing.Size(25, 20)
        Me._Text5_2.TabIndex = 49
        Me._Text5_2.Visible = False
        Me._Text5_3.AcceptsReturn = True
        Me._Text5_3.BackColor = System.Drawing.SystemColors.Window
        Me._Text5_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Text5_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text5_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text5_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text5.SetIndex(Me._Text5_3, CType(3, Short))
        Me._Text5_3.Location = New System.Drawing.Point(104, 104)
        Me._Text5_3.MaxLength = 0
        Me._Text5_3.Name = "_Text5_3"
        Me._Text5_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text5_3.Size = New System.Drawing.Size(25, 20)
        Me._Text5_3.TabIndex = 50
        Me._Text5_3.Visible = False
        Me._Text5_4.AcceptsReturn = True
        Me._Text5_4.BackColor = System.Drawing.SystemColors.Window
        Me._Text5_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Text5_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text5_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text5_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text5.SetIndex(Me._Text5_4, CType(4, Short))
        Me._Text5_4.Location = New System.Drawing.Point(104, 120)
        Me._Text5_4.MaxLength = 0
        Me._Text5_4.Name = "_Text5_4"
        Me._Text5_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text5_4.Size = New System.Drawing.Size(25, 20)
        Me._Text5_4.TabIndex = 51
        Me._Text5_4.Visible = False
        Me._Text5_5.AcceptsReturn = True
        Me._Text5_5.BackColor = System.Drawing.SystemColors.Window
        Me._Text5_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Text5_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text5_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text5_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text5.SetIndex(Me._Text5_5, CType(5, Short))
        Me._Text5_5.Location = New System.Drawing.Point(272, 208)
        Me._Text5_5.MaxLength = 0
        Me._Text5_5.Name = "_Text5_5"
        Me._Text5_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text5_5.Size = New System.Drawing.Size(25, 20)
        Me._Text5_5.TabIndex = 52
        Me._Text5_5.Visible = False
        Me._Text5_6.AcceptsReturn = True
        Me._Text5_6.BackColor = System.Drawing.SystemColors.Window
        Me._Text5_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Text5_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text5_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text5_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text5.SetIndex(Me._Text5_6, CType(6, Short))
        Me._Text5_6.Location = New System.Drawing.Point(104, 136)
        Me._Text5_6.MaxLength = 0
        Me._Text5_6.Name = "_Text5_6"
        Me._Text5_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text5_6.Size = New System.Drawing.Size(25, 20)
        Me._Text5_6.TabIndex = 53
        Me._Text5_6.Visible = False
        Me._Text6_0.AcceptsReturn = True
        Me._Text6_0.BackColor = System.Drawing.SystemColors.Window
        Me._Text6_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Text6_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text6_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text6_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text6.SetIndex(Me._Text6_0, CType(0, Short))
        Me._Text6_0.Location = New System.Drawing.Point(152, 56)
        Me._Text6_0.MaxLength = 0
        Me._Text6_0.Name = "_Text6_0"
        Me._Text6_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text6_0.Size = New System.Drawing.Size(25, 20)
        Me._Text6_0.TabIndex = 55
        Me._Text6_0.Visible = False
        Me._Text6_1.AcceptsReturn = True
        Me._Text6_1.BackColor = System.Drawing.SystemColors.Window
        Me._Text6_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Text6_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text6_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text6_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text6.SetIndex(Me._Text6_1, CType(1, Short))
        Me._Text6_1.Location = New System.Drawing.Point(152, 72)
        Me._Text6_1.MaxLength = 0
        Me._Text6_1.Name = "_Text6_1"
        Me._Text6_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text6_1.Size = New System.Drawing.Size(25, 20)
        Me._Text6_1.TabIndex = 56
        Me._Text6_1.Visible = False
        Me._Text6_2.AcceptsReturn = True
        Me._Text6_2.BackColor = System.Drawing.SystemColors.Window
        Me._Text6_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Text6_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text6_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text6_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text6.SetIndex(Me._Text6_2, CType(2, Short))
        Me._Text6_2.Location = New System.Drawing.Point(152, 88)
        Me._Text6_2.MaxLength = 0
        Me._Text6_2.Name = "_Text6_2"
        Me._Text6_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text6_2.Size = New System.Drawing.Size(25, 20)
        Me._Text6_2.TabIndex = 57
        Me._Text6_2.Visible = False
        Me._Text6_3.AcceptsReturn = True
        Me._Text6_3.BackColor = System.Drawing.SystemColors.Window
        Me._Text6_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Text6_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text6_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text6_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text6.SetIndex(Me._Text6_3, CType(3, Short))
        Me._Text6_3.Location = New System.Drawing.Point(152, 104)
        Me._Text6_3.MaxLength = 0
        Me._Text6_3.Name = "_Text6_3"
        Me._Text6_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text6_3.Size = New System.Drawing.Size(25, 20)
        Me._Text6_3.TabIndex = 58
        Me._Text6_3.Visible = False
        Me._Text6_4.AcceptsReturn = True
        Me._Text6_4.BackColor = System.Drawing.SystemColors.Window
        Me._Text6_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Text6_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text6_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text6_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text6.SetIndex(Me._Text6_4, CType(4, Short))
        Me._Text6_4.Location = New System.Drawing.Point(152, 120)
        Me._Text6_4.MaxLength = 0
        Me._Text6_4.Name = "_Text6_4"
        Me._Text6_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text6_4.Size = New System.Drawing.Size(25, 20)
        Me._Text6_4.TabIndex = 59
        Me._Text6_4.Visible = False
        Me._Text6_5.AcceptsReturn = True
        Me._Text6_5.BackColor = System.Drawing.SystemColors.Window
        Me._Text6_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Text6_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text6_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text6_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text6.SetIndex(Me._Text6_5, CType(5, Short))
        Me._Text6_5.Location = New System.Drawing.Point(320, 208)
        Me._Text6_5.MaxLength = 0
        Me._Text6_5.Name = "_Text6_5"
        Me._Text6_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text6_5.Size = New System.Drawing.Size(25, 20)
        Me._Text6_5.TabIndex = 60
        Me._Text6_5.Visible = False
        Me._Text6_6.AcceptsReturn = True
        Me._Text6_6.BackColor = System.Drawing.SystemColors.Window
        Me._Text6_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Text6_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text6_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text6_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text6.SetIndex(Me._Text6_6, CType(6, Short))
        Me._Text6_6.Location = New System.Drawing.Point(152, 136)
        Me._Text6_6.MaxLength = 0
        Me._Text6_6.Name = "_Text6_6"
        Me._Text6_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text6_6.Size = New System.Drawing.Size(25, 20)
        Me._Text6_6.TabIndex = 61
        Me._Text6_6.Visible = False
        Me._Check10_7.BackColor = System.Drawing.SystemColors.Control
        Me._Check10_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check10_7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check10_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check10.SetIndex(Me._Check10_7, CType(7, Short))
        Me._Check10_7.Location = New System.Drawing.Point(24, 147)
        Me._Check10_7.Name = "_Check10_7"
        Me._Check10_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check10_7.Size = New System.Drawing.Size(73, 25)
        Me._Check10_7.TabIndex = 161
        Me._Check10_7.Text = "DEGMIC"
        Me._Check10_7.UseVisualStyleBackColor = False
        Me._Check10_7.Visible = False
        Me._Text5_7.AcceptsReturn = True
        Me._Text5_7.BackColor = System.Drawing.SystemColors.Window
        Me._Text5_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Text5_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text5_7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text5_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text5.SetIndex(Me._Text5_7, CType(7, Short))
        Me._Text5_7.Location = New System.Drawing.Point(104, 152)
        Me._Text5_7.MaxLength = 0
        Me._Text5_7.Name = "_Text5_7"
        Me._Text5_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text5_7.Size = New System.Drawing.Size(25, 20)
        Me._Text5_7.TabIndex = 162
        Me._Text5_7.Visible = False
        Me._Text6_7.AcceptsReturn = True
        Me._Text6_7.BackColor = System.Drawing.SystemColors.Window
        Me._Text6_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Text6_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text6_7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text6_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text6.SetIndex(Me._Text6_7, CType(7, Short))
        Me._Text6_7.Location = New System.Drawing.Point(152, 152)
        Me._Text6_7.MaxLength = 0
        Me._Text6_7.Name = "_Text6_7"
        Me._Text6_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text6_7.Size = New System.Drawing.Size(25, 20)
        Me._Text6_7.TabIndex = 163
        Me._Text6_7.Visible = False
        Me._Check10_8.BackColor = System.Drawing.SystemColors.Control
        Me._Check10_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check10_8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check10_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check10.SetIndex(Me._Check10_8, CType(8, Short))
        Me._Check10_8.Location = New System.Drawing.Point(24, 168)
        Me._Check10_8.Name = "_Check10_8"
        Me._Check10_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check10_8.Size = New System.Drawing.Size(81, 17)
        Me._Check10_8.TabIndex = 164
        Me._Check10_8.Text = "DEGMAC"
        Me._Check10_8.UseVisualStyleBackColor = False
        Me._Check10_8.Visible = False
        Me._Text5_8.AcceptsReturn = True
        Me._Text5_8.BackColor = System.Drawing.SystemColors.Window
        Me._Text5_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Text5_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text5_8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text5_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text5.SetIndex(Me._Text5_8, CType(8, Short))
        Me._Text5_8.Location = New System.Drawing.Point(104, 168)
        Me._Text5_8.MaxLength = 0
        Me._Text5_8.Name = "_Text5_8"
        Me._Text5_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text5_8.Size = New System.Drawing.Size(25, 20)
        Me._Text5_8.TabIndex = 165
        Me._Text5_8.Visible = False
        Me._Text6_8.AcceptsReturn = True
        Me._Text6_8.BackColor = System.Drawing.SystemColors.Window
        Me._Text6_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Text6_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text6_8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text6_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text6.SetIndex(Me._Text6_8, CType(8, Short))
        Me._Text6_8.Location = New System.Drawing.Point(152, 168)
        Me._Text6_8.MaxLength = 0
        Me._Text6_8.Name = "_Text6_8"
        Me._Text6_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text6_8.Size = New System.Drawing.Size(25, 20)
        Me._Text6_8.TabIndex = 166
        Me._Text6_8.Visible = False
        Me._lstOutputs_1.BackColor = System.Drawing.SystemColors.Window
        Me._lstOutputs_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lstOutputs_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lstOutputs_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstOutputs.SetIndex(Me._lstOutputs_1, CType(1, Short))
        Me._lstOutputs_1.Location = New System.Drawing.Point(16, 48)
        Me._lstOutputs_1.Name = "_lstOutputs_1"
        Me._lstOutputs_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lstOutputs_1.Size = New System.Drawing.Size(121, 274)
        Me._lstOutputs_1.TabIndex = 216
        Me._lstLayers_1.BackColor = System.Drawing.SystemColors.Window
        Me._lstLayers_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lstLayers_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lstLayers_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstLayers.SetIndex(Me._lstLayers_1, CType(1, Short))
        Me._lstLayers_1.ItemHeight = 14
        Me._lstLayers_1.Location = New System.Drawing.Point(152, 48)
        Me._lstLayers_1.Name = "_lstLayers_1"
        Me._lstLayers_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lstLayers_1.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me._lstLayers_1.Size = New System.Drawing.Size(97, 270)
        Me._lstLayers_1.TabIndex = 219
        Me._SSTab1_TabPage3.Controls.Add(txtHorizons3)
        Me._SSTab1_TabPage3.Controls.Add(Label5)
        Me._SSTab1_TabPage3.Controls.Add(Label6)
        Me._SSTab1_TabPage3.Controls.Add(Label15)
        Me._SSTab1_TabPage3.Controls.Add(Label16)
        Me._SSTab1_TabPage3.Controls.Add(_lblSelectedLayers_2)
        Me._SSTab1_TabPage3.Controls.Add(Label21)
        Me._SSTab1_TabPage3.Controls.Add(_lstLayers_2)
        Me._SSTab1_TabPage3.Controls.Add(_lstOutputs_2)
        Me._SSTab1_TabPage3.Controls.Add(Command2)
        Me._SSTab1_TabPage3.Controls.Add(_Check13_0)
        Me._SSTab1_TabPage3.Controls.Add(_Check13_1)
        Me._SSTab1_TabPage3.Controls.Add(_Check13_2)
        Me._SSTab1_TabPage3.Controls.Add(_Check13_3)
        Me._SSTab1_TabPage3.Controls.Add(_Check13_4)
        Me._SSTab1_TabPage3.Controls.Add(_Check13_5)
        Me._SSTab1_TabPage3.Controls.Add(_Check13_6)
        Me._SSTab1_TabPage3.Controls.Add(_Check13_7)
        Me._SSTab1_TabPage3.Controls.Add(_Check13_8)
        Me._SSTab1_TabPage3.Controls.Add(_Check13_9)
        Me._SSTab1_TabPage3.Controls.Add(_Check13_10)
        Me._SSTab1_TabPage3.Controls.Add(_Check13_11)
        Me._SSTab1_TabPage3.Controls.Add(_Check13_12)
        Me._SSTab1_TabPage3.Controls.Add(_Check13_13)
        Me._SSTab1_TabPage3.Controls.Add(_Check13_14)
        Me._SSTab1_TabPage3.Controls.Add(_Text9_0)
        Me._SSTab1_TabPage3.Controls.Add(_Text9_1)
        Me._SSTab1_TabPage3.Controls.Add(_Text9_2)
        Me._SSTab1_TabPage3.Controls.Add(_Text9_3)
        Me._SSTab1_TabPage3.Controls.Add(_Text9_4)
        Me._SSTab1_TabPage3.Controls.Add(_Text9_5)
        Me._SSTab1_TabPage3.Controls.Add(_Text9_6)
        Me._SSTab1_TabPage3.Controls.Add(_Text9_7)
        Me._SSTab1_TabPage3.Controls.Add(_Text9_8)
        Me._SSTab1_TabPage3.Controls.Add(_Text9_9)
        Me._SSTab1_TabPage3.Controls.Add(_Text9_10)
        Me._SSTab1_TabPage3.Controls.Add(_Text9_11)
        Me._SSTab1_TabPage3.Controls.Add(_Text9_12)
        Me._SSTab1_TabPage3.Controls.Add(_Text9_13)
        Me._SSTab1_TabPage3.Controls.Add(_Text9_14)
        Me._SSTab1_TabPage3.Controls.Add(_Text10_0)
        Me._SSTab1_TabPage3.Controls.Add(_Text10_1)
        Me._SSTab1_TabPage3.Controls.Add(_Text10_2)
        Me._SSTab1_TabPage3.Controls.Add(_Text10_3)
        Me._SSTab1_TabPage3.Controls.Add(_Text10_4)
        Me._SSTab1_TabPage3.Controls.Add(_Text10_5)
        Me._SSTab1_TabPage3.Controls.Add(_Text10_6)
        Me._SSTab1_TabPage3.Controls.Add(_Text10_7)
        Me._SSTab1_TabPage3.Controls.Add(_Text10_8)
        Me._SSTab1_TabPage3.Controls.Add(_Text10_9)
        Me._SSTab1_TabPage3.Controls.Add(_Text10_10)
        Me._SSTab1_TabPage3.Controls.Add(_Text10_11)
        Me._SSTab1_TabPage3.Controls.Add(_Text10_12)
        Me._SSTab1_TabPage3.Controls.Add(_Text10_13)
        Me._SSTab1_TabPage3.Controls.Add(_Text10_14)
        Me._SSTab1_TabPage3.Controls.Add(Frame7)
        Me._SSTab1_TabPage3.Controls.Add(_Check11_8)
        Me._SSTab1_TabPage3.Controls.Add(_Check11_7)
        Me._SSTab1_TabPage3.Controls.Add(_Check11_6)
        Me._SSTab1_TabPage3.Controls.Add(_Check11_5)
        Me._SSTab1_TabPage3.Controls.Add(_Check11_4)
        Me._SSTab1_TabPage3.Location = New System.Drawing.Point(4, 18)
        Me._SSTab1_TabPage3.Name = "_SSTab1_TabPage3"
        Me._SSTab1_TabPage3.Size = New System.Drawing.Size(681, 315)
        Me._SSTab1_TabPage3.TabIndex = 3
        Me._SSTab1_TabPage3.Text = "Solute balance"
        Me.txtHorizons3.BackColor = System.Drawing.SystemColors.Window
        Me.txtHorizons3.Location = New System.Drawing.Point(255, 93)
        Me.txtHorizons3.Multiline = True
        Me.txtHorizons3.Name = "txtHorizons3"
        Me.txtHorizons3.ReadOnly = True
        Me.txtHorizons3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtHorizons3.Size = New System.Drawing.Size(182, 111)
        Me.txtHorizons3.TabIndex = 285
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(80, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(81, 17)
        Me.Label5.TabIndex = 167
        Me.Label5.Text = "Layer  to   Layer"
        Me.Label5.Visible = False
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(272, 32)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(89, 17)
        Me.Label6.TabIndex = 168
        Me.Label6.Text = "Layer  to   Layer"
        Me.Label6.Visible = False
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(16, 32)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(89, 17)
        Me.Label15.TabIndex = 226
        Me.Label15.Text = "Outputs:"
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(152, 32)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(81, 17)
        Me.Label16.TabIndex = 227
        Me.Label16.Text = "Selected layers:"
        Me._lblSelectedLayers_2.BackColor = System.Drawing.SystemColors.Control
        Me._lblSelectedLayers_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._lblSelectedLayers_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSelectedLayers_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSelectedLayers_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelectedLayers.SetIndex(Me._lblSelectedLayers_2, CType(2, Short))
        Me._lblSelectedLayers_2.Location = New System.Drawing.Point(256, 224)
        Me._lblSelectedLayers_2.Name = "_lblSelectedLayers_2"
        Me._lblSelectedLayers_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSelectedLayers_2.Size = New System.Drawing.Size(201, 105)
        Me._lblSelectedLayers_2.TabIndex = 236
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(255, 48)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(193, 52)
        Me.Label21.TabIndex = 244
        Me.Label21.Text = "For selection of multiple output layers, use Ctrl and Shift keys according to Win" & _
        "dows conventions."
        Me._lstLayers_2.BackColor = System.Drawing.SystemColors.Window
        Me._lstLayers_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lstLayers_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lstLayers_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstLayers.SetIndex(Me._lstLayers_2, CType(2, Short))
        Me._lstLayers_2.ItemHeight = 14
        Me._lstLayers_2.Location = New System.Drawing.Point(152, 48)
        Me._lstLayers_2.Name = "_lstLayers_2"
        Me._lstLayers_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lstLayers_2.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me._lstLayers_2.Size = New System.Drawing.Size(97, 270)
        Me._lstLayers_2.TabIndex = 220
        Me._lstOutputs_2.BackColor = System.Drawing.SystemColors.Window
        Me._lstOutputs_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lstOutputs_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lstOutputs_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstOutputs.SetIndex(Me._lstOutputs_2, CType(2, Short))
        Me._lstOutputs_2.Location = New System.Drawing.Point(8, 48)
        Me._lstOutputs_2.Name = "_lstOutputs_2"
        Me._lstOutputs_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lstOutputs_2.Size = New System.Drawing.Size(121, 274)
        Me._lstOutputs_2.TabIndex = 217
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(392, 208)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(65, 25)
        Me.Command2.TabIndex = 112
        Me.Command2.Text = "More"
        Me.Command2.UseVisualStyleBackColor = False
        Me.Command2.Visible = False
        Me._Check13_0.BackColor = System.Drawing.SystemColors.Control
        Me._Check13_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check13_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check13_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check13.SetIndex(Me._Check13_0, CType(0, Short))
        Me._Check13_0.Location = New System.Drawing.Point(16, 48)
        Me._Check13_0.Name = "_Check13_0"
        Me._Check13_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check13_0.Size = New System.Drawing.Size(49, 17)
        Me._Check13_0.TabIndex = 66
        Me._Check13_0.Text = "PAM"
        Me._Check13_0.UseVisualStyleBackColor = False
        Me._Check13_0.Visible = False
        Me._Check13_1.BackColor = System.Drawing.SystemColors.Control
        Me._Check13_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check13_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check13_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check13.SetIndex(Me._Check13_1, CType(1, Short))
        Me._Check13_1.Location = New System.Drawing.Point(16, 64)
        Me._Check13_1.Name = "_Check13_1"
        Me._Check13_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check13_1.Size = New System.Drawing.Size(49, 17)
        Me._Check13_1.TabIndex = 67
        Me._Check13_1.Text = "CAM"
        Me._Check13_1.UseVisualStyleBackColor = False
        Me._Check13_1.Visible = False
        Me._Check13_2.BackColor = System.Drawing.SystemColors.Control
        Me._Check13_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check13_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check13_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check13.SetIndex(Me._Check13_2, CType(2, Short))
        Me._Check13_2.Location = New System.Drawing.Point(16, 80)
        Me._Check13_2.Name = "_Check13_2"
        Me._Check13_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check13_2.Size = New System.Drawing.Size(57, 17)
        Me._Check13_2.TabIndex = 68
        Me._Check13_2.Text = "PCAA"
        Me._Check13_2.UseVisualStyleBackColor = False
        Me._Check13_2.Visible = False
        Me._Check13_3.BackColor = System.Drawing.SystemColors.Control
        Me._Check13_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check13_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check13_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check13.SetIndex(Me._Check13_3, CType(3, Short))
        Me._Check13_3.Location = New System.Drawing.Point(16, 96)
        Me._Check13_3.Name = "_Check13_3"
        Me._Check13_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check13_3.Size = New System.Drawing.Size(57, 17)
        Me._Check13_3.TabIndex = 69
        Me._Check13_3.Text = "ADMI"
        Me._Check13_3.UseVisualStyleBackColor = False
        Me._Check13_3.Visible = False
        Me._Check13_4.BackColor = System.Drawing.SystemColors.Control
        Me._Check13_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check13_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check13_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check13.SetIndex(Me._Check13_4, CType(4, Short))
        Me._Check13_4.Location = New System.Drawing.Point(16, 112)
        Me._Check13_4.Name = "_Check13_4"
        Me._Check13_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check13_4.Size = New System.Drawing.Size(57, 17)
        Me._Check13_4.TabIndex = 70
        Me._Check13_4.Text = "ADMA"
        Me._Check13_4.UseVisualStyleBackColor = False
        Me._Check13_4.Visible = False
        Me._Check13_5.BackColor = System.Drawing.SystemColors.Control
        Me._Check13_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check13_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check13_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check13.SetIndex(Me._Check13_5, CType(5, Short))
        Me._Check13_5.Location = New System.Drawing.Point(16, 128)
        Me._Check13_5.Name = "_Check13_5"
        Me._Check13_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check13_5.Size = New System.Drawing.Size(57, 17)
        Me._Check13_5.TabIndex = 71
        Me._Check13_5.Text = "PAMT"
        Me._Check13_5.UseVisualStyleBackColor = False
        Me._Check13_5.Visible = False
        Me._Check13_6.BackColor = System.Drawing.SystemColors.Control
        Me._Check13_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check13_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check13_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check13.SetIndex(Me._Check13_6, CType(6, Short))
        Me._Check13_6.Location = New System.Drawing.Point(16, 144)
        Me._Check13_6.Name = "_Check13_6"
        Me._Check13_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check13_6.Size = New System.Drawing.Size(57, 17)
        Me._Check13_6.TabIndex = 72
        Me._Check13_6.Text = "CAMT"
        Me._Check13_6.UseVisualStyleBackColor = False
        Me._Check13_6.Visible = False
        Me._Check13_7.BackColor = System.Drawing.SystemColors.Control
        Me._Check13_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check13_7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check13_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check13.SetIndex(Me._Check13_7, CType(7, Short))
        Me._Check13_7.Location = New System.Drawing.Point(16, 160)
	End Sub
#End Region 
End Class
