Partial Class CfrmOutput
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
		Me._Check1_3.Visible = False
		Me._Check1_2.BackColor = System.Drawing.SystemColors.Control
		Me._Check1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check1_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1.SetIndex(_Check1_2, CType(2, Short))
		Me._Check1_2.Location = New System.Drawing.Point(16, 88)
		Me._Check1_2.Name = "_Check1_2"
		Me._Check1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check1_2.Size = New System.Drawing.Size(81, 17)
		Me._Check1_2.TabIndex = 5
		Me._Check1_2.Text = "THETT"
		Me._Check1_2.UseVisualStyleBackColor = False
		Me._Check1_2.Visible = False
		Me._Check1_1.BackColor = System.Drawing.SystemColors.Control
		Me._Check1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check1_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1.SetIndex(_Check1_1, CType(1, Short))
		Me._Check1_1.Location = New System.Drawing.Point(16, 72)
		Me._Check1_1.Name = "_Check1_1"
		Me._Check1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check1_1.Size = New System.Drawing.Size(81, 17)
		Me._Check1_1.TabIndex = 4
		Me._Check1_1.Text = "THETI"
		Me._Check1_1.UseVisualStyleBackColor = False
		Me._Check1_1.Visible = False
		Me._Check1_0.BackColor = System.Drawing.SystemColors.Control
		Me._Check1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check1_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1.SetIndex(_Check1_0, CType(0, Short))
		Me._Check1_0.Location = New System.Drawing.Point(16, 56)
		Me._Check1_0.Name = "_Check1_0"
		Me._Check1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check1_0.Size = New System.Drawing.Size(81, 17)
		Me._Check1_0.TabIndex = 3
		Me._Check1_0.Text = "THETA"
		Me._Check1_0.UseVisualStyleBackColor = False
		Me._Check1_0.Visible = False
		Me.Frame8.BackColor = System.Drawing.SystemColors.Control
		Me.Frame8.Controls.Add(_Check2_1)
		Me.Frame8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame8.Location = New System.Drawing.Point(462, 9)
		Me.Frame8.Name = "Frame8"
		Me.Frame8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame8.Size = New System.Drawing.Size(201, 49)
		Me.Frame8.TabIndex = 282
		Me.Frame8.TabStop = False
		Me.Frame8.Text = "Other"
		Me._Check2_1.BackColor = System.Drawing.SystemColors.Control
		Me._Check2_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check2_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check2_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check2.SetIndex(_Check2_1, CType(1, Short))
		Me._Check2_1.Location = New System.Drawing.Point(6, 23)
		Me._Check2_1.Name = "_Check2_1"
		Me._Check2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check2_1.Size = New System.Drawing.Size(81, 17)
		Me._Check2_1.TabIndex = 280
		Me._Check2_1.Text = "PWT"
		Me._Check2_1.UseVisualStyleBackColor = False
		Me.Label19.BackColor = System.Drawing.SystemColors.Control
		Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label19.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label19.Location = New System.Drawing.Point(253, 28)
		Me.Label19.Name = "Label19"
		Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label19.Size = New System.Drawing.Size(185, 73)
		Me.Label19.TabIndex = 242
		Me.Label19.Text = "For selection of multiple output layers, use Ctrl and Shift keys according to Win" & "dows conventions."
		Me._lblSelectedLayers_0.BackColor = System.Drawing.Color.Transparent
		Me._lblSelectedLayers_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblSelectedLayers_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSelectedLayers_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSelectedLayers_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSelectedLayers.SetIndex(_lblSelectedLayers_0, CType(0, Short))
		Me._lblSelectedLayers_0.Location = New System.Drawing.Point(254, 201)
		Me._lblSelectedLayers_0.Name = "_lblSelectedLayers_0"
		Me._lblSelectedLayers_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSelectedLayers_0.Size = New System.Drawing.Size(201, 105)
		Me._lblSelectedLayers_0.TabIndex = 234
		Me.Label12.BackColor = System.Drawing.SystemColors.Control
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label12.Location = New System.Drawing.Point(150, 9)
		Me.Label12.Name = "Label12"
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label12.Size = New System.Drawing.Size(89, 17)
		Me.Label12.TabIndex = 223
		Me.Label12.Text = "Selected layers:"
		Me.Label10.BackColor = System.Drawing.SystemColors.Control
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.Location = New System.Drawing.Point(14, 9)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(81, 17)
		Me.Label10.TabIndex = 222
		Me.Label10.Text = "Outputs:"
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(488, 32)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(89, 17)
		Me.Label3.TabIndex = 209
		Me.Label3.Text = "Layer  to  Layer"
		Me.Label3.Visible = False
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(104, 40)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(89, 17)
		Me.Label2.TabIndex = 208
		Me.Label2.Text = "Layer  to  Layer"
		Me.Label2.Visible = False
		Me._SSTab1_TabPage1.Controls.Add(_cmdSelectAllWater_1)
		Me._SSTab1_TabPage1.Controls.Add(_cmdSelectAllWater_0)
		Me._SSTab1_TabPage1.Controls.Add(Frame2)
		Me._SSTab1_TabPage1.Controls.Add(Frame3)
		Me._SSTab1_TabPage1.Controls.Add(Frame4)
		Me._SSTab1_TabPage1.Controls.Add(Frame5)
		Me._SSTab1_TabPage1.Controls.Add(Frame6)
		Me._SSTab1_TabPage1.Controls.Add(Frame1)
		Me._SSTab1_TabPage1.Location = New System.Drawing.Point(4, 18)
		Me._SSTab1_TabPage1.Name = "_SSTab1_TabPage1"
		Me._SSTab1_TabPage1.Size = New System.Drawing.Size(681, 315)
		Me._SSTab1_TabPage1.TabIndex = 1
		Me._SSTab1_TabPage1.Text = "Water balance"
		Me._cmdSelectAllWater_1.BackColor = System.Drawing.SystemColors.Control
		Me._cmdSelectAllWater_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdSelectAllWater_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdSelectAllWater_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSelectAllWater.SetIndex(_cmdSelectAllWater_1, CType(1, Short))
		Me._cmdSelectAllWater_1.Location = New System.Drawing.Point(584, 248)
		Me._cmdSelectAllWater_1.Name = "_cmdSelectAllWater_1"
		Me._cmdSelectAllWater_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdSelectAllWater_1.Size = New System.Drawing.Size(81, 25)
		Me._cmdSelectAllWater_1.TabIndex = 239
		Me._cmdSelectAllWater_1.Text = "&Unselect all"
		Me._cmdSelectAllWater_1.UseVisualStyleBackColor = False
		Me._cmdSelectAllWater_0.BackColor = System.Drawing.SystemColors.Control
		Me._cmdSelectAllWater_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdSelectAllWater_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdSelectAllWater_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSelectAllWater.SetIndex(_cmdSelectAllWater_0, CType(0, Short))
		Me._cmdSelectAllWater_0.Location = New System.Drawing.Point(584, 280)
		Me._cmdSelectAllWater_0.Name = "_cmdSelectAllWater_0"
		Me._cmdSelectAllWater_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdSelectAllWater_0.Size = New System.Drawing.Size(81, 25)
		Me._cmdSelectAllWater_0.TabIndex = 238
		Me._cmdSelectAllWater_0.Text = "&Select all"
		Me._cmdSelectAllWater_0.UseVisualStyleBackColor = False
		Me.Frame2.BackColor = System.Drawing.SystemColors.Control
		Me.Frame2.Controls.Add(_Check5_3)
		Me.Frame2.Controls.Add(_Check5_4)
		Me.Frame2.Controls.Add(_Check8_0)
		Me.Frame2.Controls.Add(_Check8_1)
		Me.Frame2.Controls.Add(_Check4_1)
		Me.Frame2.Controls.Add(_Check4_0)
		Me.Frame2.Controls.Add(_Check2_0)
		Me.Frame2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame2.Location = New System.Drawing.Point(0, 8)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Size = New System.Drawing.Size(193, 137)
		Me.Frame2.TabIndex = 246
		Me.Frame2.TabStop = False
		Me.Frame2.Text = "Precipitation and irrigation"
		Me._Check5_3.BackColor = System.Drawing.SystemColors.Control
		Me._Check5_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check5_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check5_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check5.SetIndex(_Check5_3, CType(3, Short))
		Me._Check5_3.Location = New System.Drawing.Point(16, 19)
		Me._Check5_3.Name = "_Check5_3"
		Me._Check5_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check5_3.Size = New System.Drawing.Size(89, 17)
		Me._Check5_3.TabIndex = 30
		Me._Check5_3.Text = "TPRECIP"
		Me._Check5_3.UseVisualStyleBackColor = False
		Me._Check5_4.BackColor = System.Drawing.SystemColors.Control
		Me._Check5_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check5_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check5_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check5.SetIndex(_Check5_4, CType(4, Short))
		Me._Check5_4.Location = New System.Drawing.Point(16, 35)
		Me._Check5_4.Name = "_Check5_4"
		Me._Check5_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check5_4.Size = New System.Drawing.Size(89, 17)
		Me._Check5_4.TabIndex = 31
		Me._Check5_4.Text = "TTPRECIP"
		Me._Check5_4.UseVisualStyleBackColor = False
		Me._Check8_0.BackColor = System.Drawing.SystemColors.Control
		Me._Check8_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check8_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check8_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check8.SetIndex(_Check8_0, CType(0, Short))
		Me._Check8_0.Location = New System.Drawing.Point(16, 51)
		Me._Check8_0.Name = "_Check8_0"
		Me._Check8_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check8_0.Size = New System.Drawing.Size(97, 17)
		Me._Check8_0.TabIndex = 153
		Me._Check8_0.Text = "PRECIRR"
		Me._Check8_0.UseVisualStyleBackColor = False
		Me._Check8_1.BackColor = System.Drawing.SystemColors.Control
		Me._Check8_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check8_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check8_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check8.SetIndex(_Check8_1, CType(1, Short))
		Me._Check8_1.Location = New System.Drawing.Point(16, 67)
		Me._Check8_1.Name = "_Check8_1"
		Me._Check8_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check8_1.Size = New System.Drawing.Size(97, 17)
		Me._Check8_1.TabIndex = 154
		Me._Check8_1.Text = "PRECIRA"
		Me._Check8_1.UseVisualStyleBackColor = False
		Me._Check4_1.BackColor = System.Drawing.SystemColors.Control
		Me._Check4_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check4_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check4_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check4.SetIndex(_Check4_1, CType(1, Short))
		Me._Check4_1.Location = New System.Drawing.Point(16, 99)
		Me._Check4_1.Name = "_Check4_1"
		Me._Check4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check4_1.Size = New System.Drawing.Size(81, 17)
		Me._Check4_1.TabIndex = 250
		Me._Check4_1.Text = "RRNRAIN"
		Me._Check4_1.UseVisualStyleBackColor = False
		Me._Check4_0.BackColor = System.Drawing.SystemColors.Control
		Me._Check4_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check4_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check4_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check4.SetIndex(_Check4_0, CType(0, Short))
		Me._Check4_0.Location = New System.Drawing.Point(16, 83)
		Me._Check4_0.Name = "_Check4_0"
		Me._Check4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check4_0.Size = New System.Drawing.Size(65, 17)
		Me._Check4_0.TabIndex = 251
		Me._Check4_0.Text = "RAIN"
		Me._Check4_0.UseVisualStyleBackColor = False
		Me._Check2_0.BackColor = System.Drawing.SystemColors.Control
		Me._Check2_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check2_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check2_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check2.SetIndex(_Check2_0, CType(0, Short))
		Me._Check2_0.Location = New System.Drawing.Point(16, 115)
		Me._Check2_0.Name = "_Check2_0"
		Me._Check2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check2_0.Size = New System.Drawing.Size(81, 17)
		Me._Check2_0.TabIndex = 259
		Me._Check2_0.Text = "ACCMELT"
		Me._Check2_0.UseVisualStyleBackColor = False
		Me.Frame3.BackColor = System.Drawing.SystemColors.Control
		Me.Frame3.Controls.Add(_Check5_8)
		Me.Frame3.Controls.Add(_Check5_5)
		Me.Frame3.Controls.Add(_Check5_6)
		Me.Frame3.Controls.Add(_Check5_7)
		Me.Frame3.Controls.Add(_Check5_9)
		Me.Frame3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame3.Location = New System.Drawing.Point(0, 160)
		Me.Frame3.Name = "Frame3"
		Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame3.Size = New System.Drawing.Size(193, 113)
		Me.Frame3.TabIndex = 247
		Me.Frame3.TabStop = False
		Me.Frame3.Text = "Percolation and runoff"
		Me._Check5_8.BackColor = System.Drawing.SystemColors.Control
		Me._Check5_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check5_8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check5_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check5.SetIndex(_Check5_8, CType(8, Short))
		Me._Check5_8.Location = New System.Drawing.Point(16, 19)
		Me._Check5_8.Name = "_Check5_8"
		Me._Check5_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check5_8.Size = New System.Drawing.Size(89, 17)
		Me._Check5_8.TabIndex = 35
		Me._Check5_8.Text = "TFLOWOUT"
		Me._Check5_8.UseVisualStyleBackColor = False
		Me._Check5_5.BackColor = System.Drawing.SystemColors.Control
		Me._Check5_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check5_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check5_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check5.SetIndex(_Check5_5, CType(5, Short))
		Me._Check5_5.Location = New System.Drawing.Point(16, 67)
		Me._Check5_5.Name = "_Check5_5"
		Me._Check5_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check5_5.Size = New System.Drawing.Size(97, 24)
		Me._Check5_5.TabIndex = 32
		Me._Check5_5.Text = "SRUNOFF"
		Me._Check5_5.UseVisualStyleBackColor = False
		Me._Check5_6.BackColor = System.Drawing.SystemColors.Control
		Me._Check5_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check5_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check5_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check5.SetIndex(_Check5_6, CType(6, Short))
		Me._Check5_6.Location = New System.Drawing.Point(16, 51)
		Me._Check5_6.Name = "_Check5_6"
		Me._Check5_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check5_6.Size = New System.Drawing.Size(89, 17)
		Me._Check5_6.TabIndex = 33
		Me._Check5_6.Text = "WWW"
		Me._Check5_6.UseVisualStyleBackColor = False
		Me._Check5_7.BackColor = System.Drawing.SystemColors.Control
		Me._Check5_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check5_7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check5_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check5.SetIndex(_Check5_7, CType(7, Short))
		Me._Check5_7.Location = New System.Drawing.Point(16, 86)
		Me._Check5_7.Name = "_Check5_7"
		Me._Check5_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check5_7.Size = New System.Drawing.Size(89, 24)
		Me._Check5_7.TabIndex = 34
		Me._Check5_7.Text = "TRUNOFF"
		Me._Check5_7.UseVisualStyleBackColor = False
		Me._Check5_9.BackColor = System.Drawing.SystemColors.Control
		Me._Check5_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check5_9.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check5_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check5.SetIndex(_Check5_9, CType(9, Short))
		Me._Check5_9.Location = New System.Drawing.Point(16, 35)
		Me._Check5_9.Name = "_Check5_9"
		Me._Check5_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check5_9.Size = New System.Drawing.Size(89, 17)
		Me._Check5_9.TabIndex = 36
		Me._Check5_9.Text = "TFLOW"
		Me._Check5_9.UseVisualStyleBackColor = False
		Me.Frame4.BackColor = System.Drawing.SystemColors.Control
		Me.Frame4.Controls.Add(_Check3_1)
		Me.Frame4.Controls.Add(_Check3_2)
		Me.Frame4.Controls.Add(_Check9_0)
		Me.Frame4.Controls.Add(_Check3_3)
		Me.Frame4.Controls.Add(_Check9_1)
		Me.Frame4.Controls.Add(_Check7_0)
		Me.Frame4.Controls.Add(_Check7_1)
		Me.Frame4.Controls.Add(_Check7_3)
		Me.Frame4.Controls.Add(_Check7_2)
		Me.Frame4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame4.Location = New System.Drawing.Point(200, 8)
		Me.Frame4.Name = "Frame4"
		Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame4.Size = New System.Drawing.Size(185, 137)
		Me.Frame4.TabIndex = 248
		Me.Frame4.TabStop = False
		Me.Frame4.Text = "Drainage"
		Me._Check3_1.BackColor = System.Drawing.SystemColors.Control
		Me._Check3_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check3_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check3_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check3.SetIndex(_Check3_1, CType(1, Short))
		Me._Check3_1.Location = New System.Drawing.Point(9, 115)
		Me._Check3_1.Name = "_Check3_1"
		Me._Check3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check3_1.Size = New System.Drawing.Size(81, 17)
		Me._Check3_1.TabIndex = 258
		Me._Check3_1.Text = "DRAINFLO"
		Me._Check3_1.UseVisualStyleBackColor = False
		Me._Check3_1.Visible = False
		Me._Check3_2.BackColor = System.Drawing.SystemColors.Control
		Me._Check3_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check3_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check3_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check3.SetIndex(_Check3_2, CType(2, Short))
		Me._Check3_2.Location = New System.Drawing.Point(97, 19)
		Me._Check3_2.Name = "_Check3_2"
		Me._Check3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check3_2.Size = New System.Drawing.Size(73, 13)
		Me._Check3_2.TabIndex = 257
		Me._Check3_2.Text = "DRAINMI"
		Me._Check3_2.UseVisualStyleBackColor = False
		Me._Check3_2.Visible = False
		Me._Check9_0.BackColor = System.Drawing.SystemColors.Control
		Me._Check9_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check9_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check9_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check9.SetIndex(_Check9_0, CType(0, Short))
		Me._Check9_0.Location = New System.Drawing.Point(9, 83)
		Me._Check9_0.Name = "_Check9_0"
		Me._Check9_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check9_0.Size = New System.Drawing.Size(89, 17)
		Me._Check9_0.TabIndex = 155
		Me._Check9_0.Text = "GSRAT"
		Me._Check9_0.UseVisualStyleBackColor = False
		Me._Check3_3.BackColor = System.Drawing.SystemColors.Control
		Me._Check3_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check3_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check3_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check3.SetIndex(_Check3_3, CType(3, Short))
		Me._Check3_3.Location = New System.Drawing.Point(97, 35)
		Me._Check3_3.Name = "_Check3_3"
		Me._Check3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check3_3.Size = New System.Drawing.Size(81, 13)
		Me._Check3_3.TabIndex = 256
		Me._Check3_3.Text = "ZUPTAKE"
		Me._Check3_3.UseVisualStyleBackColor = False
		Me._Check3_3.Visible = False
		Me._Check9_1.BackColor = System.Drawing.SystemColors.Control
		Me._Check9_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check9_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check9_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check9.SetIndex(_Check9_1, CType(1, Short))
		Me._Check9_1.Location = New System.Drawing.Point(9, 99)
		Me._Check9_1.Name = "_Check9_1"
		Me._Check9_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check9_1.Size = New System.Drawing.Size(89, 17)
		Me._Check9_1.TabIndex = 156
		Me._Check9_1.Text = "GSTOT"
		Me._Check9_1.UseVisualStyleBackColor = False
		Me._Check7_0.BackColor = System.Drawing.SystemColors.Control
		Me._Check7_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check7_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check7_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check7.SetIndex(_Check7_0, CType(0, Short))
		Me._Check7_0.Location = New System.Drawing.Point(9, 19)
		Me._Check7_0.Name = "_Check7_0"
		Me._Check7_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check7_0.Size = New System.Drawing.Size(78, 17)
		Me._Check7_0.TabIndex = 157
		Me._Check7_0.Text = "SSEEP"
		Me._Check7_0.UseVisualStyleBackColor = False
		Me._Check7_1.BackColor = System.Drawing.SystemColors.Control
		Me._Check7_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check7_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check7_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check7.SetIndex(_Check7_1, CType(1, Short))
		Me._Check7_1.Location = New System.Drawing.Point(9, 35)
		Me._Check7_1.Name = "_Check7_1"
		Me._Check7_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check7_1.Size = New System.Drawing.Size(78, 17)
		Me._Check7_1.TabIndex = 158
		Me._Check7_1.Text = "TSEEP"
		Me._Check7_1.UseVisualStyleBackColor = False
		Me._Check7_3.BackColor = System.Drawing.SystemColors.Control
		Me._Check7_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check7_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check7_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check7.SetIndex(_Check7_3, CType(3, Short))
		Me._Check7_3.Location = New System.Drawing.Point(9, 67)
		Me._Check7_3.Name = "_Check7_3"
		Me._Check7_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check7_3.Size = New System.Drawing.Size(94, 17)
		Me._Check7_3.TabIndex = 160
		Me._Check7_3.Text = "SEEPMIAC"
		Me._Check7_3.UseVisualStyleBackColor = False
		Me._Check7_2.BackColor = System.Drawing.SystemColors.Control
		Me._Check7_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check7_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check7_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check7.SetIndex(_Check7_2, CType(2, Short))
		Me._Check7_2.Location = New System.Drawing.Point(9, 51)
		Me._Check7_2.Name = "_Check7_2"
		Me._Check7_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check7_2.Size = New System.Drawing.Size(78, 17)
		Me._Check7_2.TabIndex = 159
		Me._Check7_2.Text = "SEEPMI"
		Me._Check7_2.UseVisualStyleBackColor = False
		Me.Frame5.BackColor = System.Drawing.SystemColors.Control
		Me.Frame5.Controls.Add(_Check5_17)
		Me.Frame5.Controls.Add(_Check5_10)
		Me.Frame5.Controls.Add(_Check5_11)
		Me.Frame5.Controls.Add(_Check6_1)
		Me.Frame5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame5.Location = New System.Drawing.Point(200, 160)
		Me.Frame5.Name = "Frame5"
		Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame5.Size = New System.Drawing.Size(185, 113)
		Me.Frame5.TabIndex = 249
		Me.Frame5.TabStop = False
		Me.Frame5.Text = "Storage"
		Me._Check5_17.BackColor = System.Drawing.SystemColors.Control
		Me._Check5_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check5_17.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check5_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check5.SetIndex(_Check5_17, CType(17, Short))
		Me._Check5_17.Location = New System.Drawing.Point(16, 19)
		Me._Check5_17.Name = "_Check5_17"
		Me._Check5_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check5_17.Size = New System.Drawing.Size(89, 17)
		Me._Check5_17.TabIndex = 39
		Me._Check5_17.Text = "WATEREQ"
		Me._Check5_17.UseVisualStyleBackColor = False
		Me._Check5_10.BackColor = System.Drawing.SystemColors.Control
		Me._Check5_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check5_10.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check5_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check5.SetIndex(_Check5_10, CType(10, Short))
		Me._Check5_10.Location = New System.Drawing.Point(16, 51)
		Me._Check5_10.Name = "_Check5_10"
		Me._Check5_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check5_10.Size = New System.Drawing.Size(89, 17)
		Me._Check5_10.TabIndex = 37
		Me._Check5_10.Text = "TSTOREMI"
		Me._Check5_10.UseVisualStyleBackColor = False
		Me._Check5_11.BackColor = System.Drawing.SystemColors.Control
		Me._Check5_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check5_11.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check5_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check5.SetIndex(_Check5_11, CType(11, Short))
		Me._Check5_11.Location = New System.Drawing.Point(16, 67)
		Me._Check5_11.Name = "_Check5_11"
		Me._Check5_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check5_11.Size = New System.Drawing.Size(89, 24)
		Me._Check5_11.TabIndex = 38
		Me._Check5_11.Text = "TSTOREMA"
		Me._Check5_11.UseVisualStyleBackColor = False
		Me._Check6_1.BackColor = System.Drawing.SystemColors.Control
		Me._Check6_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check6_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check6_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check6.SetIndex(_Check6_1, CType(1, Short))
		Me._Check6_1.Location = New System.Drawing.Point(16, 35)
		Me._Check6_1.Name = "_Check6_1"
		Me._Check6_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check6_1.Size = New System.Drawing.Size(65, 17)
		Me._Check6_1.TabIndex = 152
		Me._Check6_1.Text = "CRES"
		Me._Check6_1.UseVisualStyleBackColor = False
		Me.Frame6.BackColor = System.Drawing.SystemColors.Control
		Me.Frame6.Controls.Add(_Check2_3)
		Me.Frame6.Controls.Add(_Check2_4)
		Me.Frame6.Controls.Add(_Check2_2)
		Me.Frame6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame6.Location = New System.Drawing.Point(392, 160)
		Me.Frame6.Name = "Frame6"
		Me.Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame6.Size = New System.Drawing.Size(113, 113)
		Me.Frame6.TabIndex = 252
		Me.Frame6.TabStop = False
		Me.Frame6.Text = "Infiltration"
		Me._Check2_3.BackColor = System.Drawing.SystemColors.Control
		Me._Check2_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check2_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check2_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check2.SetIndex(_Check2_3, CType(3, Short))
		Me._Check2_3.Location = New System.Drawing.Point(16, 19)
		Me._Check2_3.Name = "_Check2_3"
		Me._Check2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check2_3.Size = New System.Drawing.Size(73, 17)
		Me._Check2_3.TabIndex = 254
		Me._Check2_3.Text = "INFILMA"
		Me._Check2_3.UseVisualStyleBackColor = False
		Me._Check2_4.BackColor = System.Drawing.SystemColors.Control
		Me._Check2_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check2_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check2_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check2.SetIndex(_Check2_4, CType(4, Short))
		Me._Check2_4.Location = New System.Drawing.Point(16, 35)
		Me._Check2_4.Name = "_Check2_4"
		Me._Check2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check2_4.Size = New System.Drawing.Size(65, 17)
		Me._Check2_4.TabIndex = 253
		Me._Check2_4.Text = "CINFIL"
		Me._Check2_4.UseVisualStyleBackColor = False
		Me._Check2_2.BackColor = System.Drawing.SystemColors.Control
		Me._Check2_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check2_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check2_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check2.SetIndex(_Check2_2, CType(2, Short))
		Me._Check2_2.Location = New System.Drawing.Point(16, 51)
		Me._Check2_2.Name = "_Check2_2"
		Me._Check2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check2_2.Size = New System.Drawing.Size(81, 17)
		Me._Check2_2.TabIndex = 255
		Me._Check2_2.Text = "INFILMI"
		Me._Check2_2.UseVisualStyleBackColor = False
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.Add(_Check6_6)
		Me.Frame1.Controls.Add(_Check5_12)
		Me.Frame1.Controls.Add(_Check6_5)
		Me.Frame1.Controls.Add(_Check5_0)
		Me.Frame1.Controls.Add(_Check6_4)
		Me.Frame1.Controls.Add(_Check5_1)
		Me.Frame1.Controls.Add(_Check6_3)
		Me.Frame1.Controls.Add(_Check5_2)
		Me.Frame1.Controls.Add(_Check6_2)
		Me.Frame1.Controls.Add(_Check5_13)
		Me.Frame1.Controls.Add(_Check6_0)
		Me.Frame1.Controls.Add(_Check5_14)
		Me.Frame1.Controls.Add(_Check5_16)
		Me.Frame1.Controls.Add(_Check5_15)
		Me.Frame1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(392, 8)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(185, 137)
		Me.Frame1.TabIndex = 281
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "Evaporation and transpiration"
		Me._Check6_6.BackColor = System.Drawing.SystemColors.Control
		Me._Check6_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check6_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check6_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check6.SetIndex(_Check6_6, CType(6, Short))
		Me._Check6_6.Location = New System.Drawing.Point(106, 115)
		Me._Check6_6.Name = "_Check6_6"
		Me._Check6_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check6_6.Size = New System.Drawing.Size(65, 17)
		Me._Check6_6.TabIndex = 279
		Me._Check6_6.Text = "CETC"
		Me._Check6_6.UseVisualStyleBackColor = False
		Me._Check5_12.BackColor = System.Drawing.SystemColors.Control
		Me._Check5_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check5_12.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check5_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check5.SetIndex(_Check5_12, CType(12, Short))
		Me._Check5_12.Location = New System.Drawing.Point(106, 19)
		Me._Check5_12.Name = "_Check5_12"
		Me._Check5_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check5_12.Size = New System.Drawing.Size(73, 17)
		Me._Check5_12.TabIndex = 269
		Me._Check5_12.Text = "PSOIL"
		Me._Check5_12.UseVisualStyleBackColor = False
		Me._Check6_5.BackColor = System.Drawing.SystemColors.Control
		Me._Check6_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check6_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check6_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check6.SetIndex(_Check6_5, CType(5, Short))
		Me._Check6_5.Location = New System.Drawing.Point(106, 99)
		Me._Check6_5.Name = "_Check6_5"
		Me._Check6_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check6_5.Size = New System.Drawing.Size(73, 17)
		Me._Check6_5.TabIndex = 278
		Me._Check6_5.Text = "WETACT"
		Me._Check6_5.UseVisualStyleBackColor = False
		Me._Check5_0.BackColor = System.Drawing.SystemColors.Control
		Me._Check5_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check5_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check5_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check5.SetIndex(_Check5_0, CType(0, Short))
		Me._Check5_0.Location = New System.Drawing.Point(18, 19)
		Me._Check5_0.Name = "_Check5_0"
		Me._Check5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check5_0.Size = New System.Drawing.Size(73, 17)
		Me._Check5_0.TabIndex = 266
		Me._Check5_0.Text = "CETA"
		Me._Check5_0.UseVisualStyleBackColor = False
		Me._Check6_4.BackColor = System.Drawing.SystemColors.Control
		Me._Check6_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check6_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check6_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check6.SetIndex(_Check6_4, CType(4, Short))
		Me._Check6_4.Location = New System.Drawing.Point(106, 83)
		Me._Check6_4.Name = "_Check6_4"
		Me._Check6_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check6_4.Size = New System.Drawing.Size(65, 17)
		Me._Check6_4.TabIndex = 277
		Me._Check6_4.Text = "ETA"
		Me._Check6_4.UseVisualStyleBackColor = False
		Me._Check5_1.BackColor = System.Drawing.SystemColors.Control
		Me._Check5_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check5_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check5_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check5.SetIndex(_Check5_1, CType(1, Short))
		Me._Check5_1.Location = New System.Drawing.Point(18, 35)
		Me._Check5_1.Name = "_Check5_1"
		Me._Check5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check5_1.Size = New System.Drawing.Size(81, 17)
		Me._Check5_1.TabIndex = 267
		Me._Check5_1.Text = "EPOT"
		Me._Check5_1.UseVisualStyleBackColor = False
		Me._Check6_3.BackColor = System.Drawing.SystemColors.Control
		Me._Check6_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check6_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check6_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check6.SetIndex(_Check6_3, CType(3, Short))
		Me._Check6_3.Location = New System.Drawing.Point(106, 67)
		Me._Check6_3.Name = "_Check6_3"
		Me._Check6_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check6_3.Size = New System.Drawing.Size(65, 17)
		Me._Check6_3.TabIndex = 276
		Me._Check6_3.Text = "CUPT"
		Me._Check6_3.UseVisualStyleBackColor = False
		Me._Check5_2.BackColor = System.Drawing.SystemColors.Control
		Me._Check5_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check5_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check5_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check5.SetIndex(_Check5_2, CType(2, Short))
		Me._Check5_2.Location = New System.Drawing.Point(18, 51)
		Me._Check5_2.Name = "_Check5_2"
		Me._Check5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check5_2.Size = New System.Drawing.Size(81, 17)
		Me._Check5_2.TabIndex = 268
		Me._Check5_2.Text = "CCEPOT"
		Me._Check5_2.UseVisualStyleBackColor = False
		Me._Check6_2.BackColor = System.Drawing.SystemColors.Control
		Me._Check6_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check6_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check6_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check6.SetIndex(_Check6_2, CType(2, Short))
		Me._Check6_2.Location = New System.Drawing.Point(106, 51)
		Me._Check6_2.Name = "_Check6_2"
		Me._Check6_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check6_2.Size = New System.Drawing.Size(65, 17)
		Me._Check6_2.TabIndex = 275
		Me._Check6_2.Text = "UPT"
		Me._Check6_2.UseVisualStyleBackColor = False
		Me._Check5_13.BackColor = System.Drawing.SystemColors.Control
		Me._Check5_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check5_13.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check5_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check5.SetIndex(_Check5_13, CType(13, Short))
		Me._Check5_13.Location = New System.Drawing.Point(18, 67)
		Me._Check5_13.Name = "_Check5_13"
		Me._Check5_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check5_13.Size = New System.Drawing.Size(89, 17)
		Me._Check5_13.TabIndex = 270
		Me._Check5_13.Text = "CPSOIL"
		Me._Check5_13.UseVisualStyleBackColor = False
		Me._Check6_0.BackColor = System.Drawing.SystemColors.Control
		Me._Check6_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check6_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check6_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check6.SetIndex(_Check6_0, CType(0, Short))
		Me._Check6_0.Location = New System.Drawing.Point(106, 35)
		Me._Check6_0.Name = "_Check6_0"
		Me._Check6_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check6_0.Size = New System.Drawing.Size(65, 17)
		Me._Check6_0.TabIndex = 274
		Me._Check6_0.Text = "CCETA"
		Me._Check6_0.UseVisualStyleBackColor = False
		Me._Check5_14.BackColor = System.Drawing.SystemColors.Control
		Me._Check5_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check5_14.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check5_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check5.SetIndex(_Check5_14, CType(14, Short))
		Me._Check5_14.Location = New System.Drawing.Point(18, 83)
		Me._Check5_14.Name = "_Check5_14"
		Me._Check5_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check5_14.Size = New System.Drawing.Size(89, 17)
		Me._Check5_14.TabIndex = 271
		Me._Check5_14.Text = "ESOIL"
		Me._Check5_14.UseVisualStyleBackColor = False
		Me._Check5_16.BackColor = System.Drawing.SystemColors.Control
		Me._Check5_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check5_16.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check5_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check5.SetIndex(_Check5_16, CType(16, Short))
		Me._Check5_16.Location = New System.Drawing.Point(18, 115)
		Me._Check5_16.Name = "_Check5_16"
		Me._Check5_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check5_16.Size = New System.Drawing.Size(89, 17)
		Me._Check5_16.TabIndex = 273
		Me._Check5_16.Text = "CCET"
		Me._Check5_16.UseVisualStyleBackColor = False
		Me._Check5_15.BackColor = System.Drawing.SystemColors.Control
		Me._Check5_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check5_15.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check5_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check5.SetIndex(_Check5_15, CType(15, Short))
		Me._Check5_15.Location = New System.Drawing.Point(18, 99)
		Me._Check5_15.Name = "_Check5_15"
		Me._Check5_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check5_15.Size = New System.Drawing.Size(89, 17)
		Me._Check5_15.TabIndex = 272
		Me._Check5_15.Text = "CESOIL"
		Me._Check5_15.UseVisualStyleBackColor = False
		Me._SSTab1_TabPage2.Controls.Add(txtHorizons2)
		Me._SSTab1_TabPage2.Controls.Add(Label4)
		Me._SSTab1_TabPage2.Controls.Add(Label13)
		Me._SSTab1_TabPage2.Controls.Add(Label14)
		Me._SSTab1_TabPage2.Controls.Add(_lblSelectedLayers_1)
		Me._SSTab1_TabPage2.Controls.Add(Label20)
		Me._SSTab1_TabPage2.Controls.Add(Frame9)
		Me._SSTab1_TabPage2.Controls.Add(_Check10_0)
		Me._SSTab1_TabPage2.Controls.Add(_Check10_1)
		Me._SSTab1_TabPage2.Controls.Add(_Check10_2)
		Me._SSTab1_TabPage2.Controls.Add(_Check10_3)
		Me._SSTab1_TabPage2.Controls.Add(_Check10_4)
		Me._SSTab1_TabPage2.Controls.Add(_Check10_5)
		Me._SSTab1_TabPage2.Controls.Add(_Check10_6)
		Me._SSTab1_TabPage2.Controls.Add(_Text5_0)
		Me._SSTab1_TabPage2.Controls.Add(_Text5_1)
		Me._SSTab1_TabPage2.Controls.Add(_Text5_2)
		Me._SSTab1_TabPage2.Controls.Add(_Text5_3)
		Me._SSTab1_TabPage2.Controls.Add(_Text5_4)
		Me._SSTab1_TabPage2.Controls.Add(_Text5_5)
		Me._SSTab1_TabPage2.Controls.Add(_Text5_6)
		Me._SSTab1_TabPage2.Controls.Add(_Text6_0)
	End Sub
#End Region
End Class
