Partial Class CfrmOutput
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Me._Check14_13.Location = New System.Drawing.Point(96, 96)
        Me._Check14_13.Name = "_Check14_13"
        Me._Check14_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check14_13.Size = New System.Drawing.Size(73, 17)
        Me._Check14_13.TabIndex = 127
        Me._Check14_13.Text = "TDEG"
        Me._Check14_13.UseVisualStyleBackColor = False
        Me._Check14_12.BackColor = System.Drawing.SystemColors.Control
        Me._Check14_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check14_12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check14_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check14.SetIndex(Me._Check14_12, CType(12, Short))
        Me._Check14_12.Location = New System.Drawing.Point(96, 80)
        Me._Check14_12.Name = "_Check14_12"
        Me._Check14_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check14_12.Size = New System.Drawing.Size(73, 17)
        Me._Check14_12.TabIndex = 126
        Me._Check14_12.Text = "TADMA"
        Me._Check14_12.UseVisualStyleBackColor = False
        Me._Check14_11.BackColor = System.Drawing.SystemColors.Control
        Me._Check14_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check14_11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check14_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check14.SetIndex(Me._Check14_11, CType(11, Short))
        Me._Check14_11.Location = New System.Drawing.Point(96, 64)
        Me._Check14_11.Name = "_Check14_11"
        Me._Check14_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check14_11.Size = New System.Drawing.Size(73, 17)
        Me._Check14_11.TabIndex = 125
        Me._Check14_11.Text = "TADMI"
        Me._Check14_11.UseVisualStyleBackColor = False
        Me._Check14_10.BackColor = System.Drawing.SystemColors.Control
        Me._Check14_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check14_10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check14_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check14.SetIndex(Me._Check14_10, CType(10, Short))
        Me._Check14_10.Location = New System.Drawing.Point(96, 48)
        Me._Check14_10.Name = "_Check14_10"
        Me._Check14_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check14_10.Size = New System.Drawing.Size(97, 17)
        Me._Check14_10.TabIndex = 124
        Me._Check14_10.Text = "TSOLTMIC"
        Me._Check14_10.UseVisualStyleBackColor = False
        Me._Check14_9.BackColor = System.Drawing.SystemColors.Control
        Me._Check14_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check14_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check14_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check14.SetIndex(Me._Check14_9, CType(9, Short))
        Me._Check14_9.Location = New System.Drawing.Point(96, 32)
        Me._Check14_9.Name = "_Check14_9"
        Me._Check14_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check14_9.Size = New System.Drawing.Size(81, 17)
        Me._Check14_9.TabIndex = 123
        Me._Check14_9.Text = "DSOLTMIC"
        Me._Check14_9.UseVisualStyleBackColor = False
        Me._Check14_8.BackColor = System.Drawing.SystemColors.Control
        Me._Check14_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check14_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check14_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check14.SetIndex(Me._Check14_8, CType(8, Short))
        Me._Check14_8.Location = New System.Drawing.Point(96, 16)
        Me._Check14_8.Name = "_Check14_8"
        Me._Check14_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check14_8.Size = New System.Drawing.Size(81, 17)
        Me._Check14_8.TabIndex = 122
        Me._Check14_8.Text = "DSOLTOSS"
        Me._Check14_8.UseVisualStyleBackColor = False
        Me._Check14_7.BackColor = System.Drawing.SystemColors.Control
        Me._Check14_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check14_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check14_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check14.SetIndex(Me._Check14_7, CType(7, Short))
        Me._Check14_7.Location = New System.Drawing.Point(16, 128)
        Me._Check14_7.Name = "_Check14_7"
        Me._Check14_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check14_7.Size = New System.Drawing.Size(97, 17)
        Me._Check14_7.TabIndex = 121
        Me._Check14_7.Text = "DRAINLOS"
        Me._Check14_7.UseVisualStyleBackColor = False
        Me._Check14_6.BackColor = System.Drawing.SystemColors.Control
        Me._Check14_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check14_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check14_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check14.SetIndex(Me._Check14_6, CType(6, Short))
        Me._Check14_6.Location = New System.Drawing.Point(16, 112)
        Me._Check14_6.Name = "_Check14_6"
        Me._Check14_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check14_6.Size = New System.Drawing.Size(73, 17)
        Me._Check14_6.TabIndex = 120
        Me._Check14_6.Text = "GSINK"
        Me._Check14_6.UseVisualStyleBackColor = False
        Me._Check14_5.BackColor = System.Drawing.SystemColors.Control
        Me._Check14_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check14_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check14_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check14.SetIndex(Me._Check14_5, CType(5, Short))
        Me._Check14_5.Location = New System.Drawing.Point(16, 96)
        Me._Check14_5.Name = "_Check14_5"
        Me._Check14_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check14_5.Size = New System.Drawing.Size(73, 17)
        Me._Check14_5.TabIndex = 119
        Me._Check14_5.Text = "TCAM"
        Me._Check14_5.UseVisualStyleBackColor = False
        Me._Check14_4.BackColor = System.Drawing.SystemColors.Control
        Me._Check14_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check14_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check14_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check14.SetIndex(Me._Check14_4, CType(4, Short))
        Me._Check14_4.Location = New System.Drawing.Point(16, 80)
        Me._Check14_4.Name = "_Check14_4"
        Me._Check14_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check14_4.Size = New System.Drawing.Size(73, 17)
        Me._Check14_4.TabIndex = 118
        Me._Check14_4.Text = "TPAM"
        Me._Check14_4.UseVisualStyleBackColor = False
        Me._Check14_3.BackColor = System.Drawing.SystemColors.Control
        Me._Check14_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check14_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check14_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check14.SetIndex(Me._Check14_3, CType(3, Short))
        Me._Check14_3.Location = New System.Drawing.Point(16, 64)
        Me._Check14_3.Name = "_Check14_3"
        Me._Check14_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check14_3.Size = New System.Drawing.Size(73, 17)
        Me._Check14_3.TabIndex = 117
        Me._Check14_3.Text = "TSRUN"
        Me._Check14_3.UseVisualStyleBackColor = False
        Me._Check14_2.BackColor = System.Drawing.SystemColors.Control
        Me._Check14_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check14_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check14_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check14.SetIndex(Me._Check14_2, CType(2, Short))
        Me._Check14_2.Location = New System.Drawing.Point(16, 48)
        Me._Check14_2.Name = "_Check14_2"
        Me._Check14_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check14_2.Size = New System.Drawing.Size(73, 17)
        Me._Check14_2.TabIndex = 116
        Me._Check14_2.Text = "SSS"
        Me._Check14_2.UseVisualStyleBackColor = False
        Me._Check14_1.BackColor = System.Drawing.SystemColors.Control
        Me._Check14_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check14_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check14_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check14.SetIndex(Me._Check14_1, CType(1, Short))
        Me._Check14_1.Location = New System.Drawing.Point(16, 32)
        Me._Check14_1.Name = "_Check14_1"
        Me._Check14_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check14_1.Size = New System.Drawing.Size(73, 17)
        Me._Check14_1.TabIndex = 115
        Me._Check14_1.Text = "TSS"
        Me._Check14_1.UseVisualStyleBackColor = False
        Me._Check14_0.BackColor = System.Drawing.SystemColors.Control
        Me._Check14_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check14_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check14_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check14.SetIndex(Me._Check14_0, CType(0, Short))
        Me._Check14_0.Location = New System.Drawing.Point(16, 16)
        Me._Check14_0.Name = "_Check14_0"
        Me._Check14_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check14_0.Size = New System.Drawing.Size(73, 17)
        Me._Check14_0.TabIndex = 114
        Me._Check14_0.Text = "TSOUT"
        Me._Check14_0.UseVisualStyleBackColor = False
        Me.Command3.BackColor = System.Drawing.SystemColors.Control
        Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command3.Location = New System.Drawing.Point(16, 248)
        Me.Command3.Name = "Command3"
        Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command3.Size = New System.Drawing.Size(65, 25)
        Me.Command3.TabIndex = 113
        Me.Command3.Text = "More"
        Me.Command3.UseVisualStyleBackColor = False
        Me.Command3.Visible = False
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(312, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(105, 17)
        Me.Label9.TabIndex = 210
        Me.Label9.Text = "Not visible outputs:"
        Me.Label9.Visible = False
        Me._Check11_8.BackColor = System.Drawing.SystemColors.Control
        Me._Check11_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check11_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check11_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check11.SetIndex(Me._Check11_8, CType(8, Short))
        Me._Check11_8.Location = New System.Drawing.Point(560, 232)
        Me._Check11_8.Name = "_Check11_8"
        Me._Check11_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check11_8.Size = New System.Drawing.Size(73, 17)
        Me._Check11_8.TabIndex = 261
        Me._Check11_8.Text = "GRCON"
        Me._Check11_8.UseVisualStyleBackColor = False
        Me._Check11_7.BackColor = System.Drawing.SystemColors.Control
        Me._Check11_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check11_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check11_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check11.SetIndex(Me._Check11_7, CType(7, Short))
        Me._Check11_7.Location = New System.Drawing.Point(560, 216)
        Me._Check11_7.Name = "_Check11_7"
        Me._Check11_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check11_7.Size = New System.Drawing.Size(105, 17)
        Me._Check11_7.TabIndex = 262
        Me._Check11_7.Text = "DRAINCON"
        Me._Check11_7.UseVisualStyleBackColor = False
        Me._Check11_6.BackColor = System.Drawing.SystemColors.Control
        Me._Check11_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check11_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check11_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check11.SetIndex(Me._Check11_6, CType(6, Short))
        Me._Check11_6.Location = New System.Drawing.Point(560, 200)
        Me._Check11_6.Name = "_Check11_6"
        Me._Check11_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check11_6.Size = New System.Drawing.Size(105, 17)
        Me._Check11_6.TabIndex = 263
        Me._Check11_6.Text = "BOTFLOW"
        Me._Check11_6.UseVisualStyleBackColor = False
        Me._Check11_5.BackColor = System.Drawing.SystemColors.Control
        Me._Check11_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check11_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check11_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check11.SetIndex(Me._Check11_5, CType(5, Short))
        Me._Check11_5.Location = New System.Drawing.Point(560, 184)
        Me._Check11_5.Name = "_Check11_5"
        Me._Check11_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check11_5.Size = New System.Drawing.Size(73, 17)
        Me._Check11_5.TabIndex = 264
        Me._Check11_5.Text = "SMACIN"
        Me._Check11_5.UseVisualStyleBackColor = False
        Me._Check11_4.BackColor = System.Drawing.SystemColors.Control
        Me._Check11_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check11_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check11_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check11.SetIndex(Me._Check11_4, CType(4, Short))
        Me._Check11_4.Location = New System.Drawing.Point(560, 168)
        Me._Check11_4.Name = "_Check11_4"
        Me._Check11_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check11_4.Size = New System.Drawing.Size(73, 17)
        Me._Check11_4.TabIndex = 265
        Me._Check11_4.Text = "SMICIN"
        Me._Check11_4.UseVisualStyleBackColor = False
        _SSTab1_TabPage4.Controls.Add(txtHorizons4)
        _SSTab1_TabPage4.Controls.Add(_lstLayers_3)
        _SSTab1_TabPage4.Controls.Add(_lstOutputs_3)
        _SSTab1_TabPage4.Controls.Add(_Check3_0)
        _SSTab1_TabPage4.Controls.Add(_Text3_0)
        _SSTab1_TabPage4.Controls.Add(_Text4_0)
        _SSTab1_TabPage4.Controls.Add(txtValue)
        _SSTab1_TabPage4.Controls.Add(_chkParameters_10)
        _SSTab1_TabPage4.Controls.Add(_chkParameters_5)
        _SSTab1_TabPage4.Controls.Add(_chkParameters_9)
        _SSTab1_TabPage4.Controls.Add(_chkParameters_8)
        _SSTab1_TabPage4.Controls.Add(_chkParameters_7)
        _SSTab1_TabPage4.Controls.Add(_chkParameters_6)
        _SSTab1_TabPage4.Controls.Add(_chkParameters_4)
        _SSTab1_TabPage4.Controls.Add(_chkParameters_3)
        _SSTab1_TabPage4.Controls.Add(_chkParameters_2)
        _SSTab1_TabPage4.Controls.Add(_chkParameters_1)
        _SSTab1_TabPage4.Controls.Add(_chkParameters_0)
        _SSTab1_TabPage4.Controls.Add(Label23)
        _SSTab1_TabPage4.Controls.Add(_lblSelectedLayers_3)
        _SSTab1_TabPage4.Controls.Add(Label18)
        _SSTab1_TabPage4.Controls.Add(Label17)
        _SSTab1_TabPage4.Controls.Add(_lblFirst_0)
        _SSTab1_TabPage4.Controls.Add(_lblFirst_1)
        _SSTab1_TabPage4.Controls.Add(_lblFirst_5)
        _SSTab1_TabPage4.Controls.Add(_lblFirst_4)
        _SSTab1_TabPage4.Controls.Add(_lblFirst_3)
        _SSTab1_TabPage4.Controls.Add(_lblFirst_2)
        _SSTab1_TabPage4.Controls.Add(_lblFirst_6)
        _SSTab1_TabPage4.Controls.Add(_lblFirst_7)
        _SSTab1_TabPage4.Controls.Add(_lblFirst_8)
        _SSTab1_TabPage4.Controls.Add(_lblFirst_9)
        _SSTab1_TabPage4.Controls.Add(_lblFirst_10)
        _SSTab1_TabPage4.Controls.Add(_lblLast_0)
        _SSTab1_TabPage4.Controls.Add(_lblLast_1)
        _SSTab1_TabPage4.Controls.Add(_lblLast_2)
        _SSTab1_TabPage4.Controls.Add(_lblLast_3)
        _SSTab1_TabPage4.Controls.Add(_lblLast_4)
        _SSTab1_TabPage4.Controls.Add(_lblLast_5)
        _SSTab1_TabPage4.Controls.Add(_lblLast_6)
        _SSTab1_TabPage4.Controls.Add(_lblLast_7)
        _SSTab1_TabPage4.Controls.Add(_lblLast_8)
        _SSTab1_TabPage4.Controls.Add(_lblLast_9)
        _SSTab1_TabPage4.Controls.Add(_lblLast_10)
        _SSTab1_TabPage4.Location = New System.Drawing.Point(4, 18)
        _SSTab1_TabPage4.Name = "_SSTab1_TabPage4"
        _SSTab1_TabPage4.Size = New System.Drawing.Size(681, 315)
        _SSTab1_TabPage4.TabIndex = 4
        _SSTab1_TabPage4.Text = "Parameters"
        Me.txtHorizons4.BackColor = System.Drawing.SystemColors.Window
        Me.txtHorizons4.Location = New System.Drawing.Point(258, 93)
        Me.txtHorizons4.Multiline = True
        Me.txtHorizons4.Name = "txtHorizons4"
        Me.txtHorizons4.ReadOnly = True
        Me.txtHorizons4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtHorizons4.Size = New System.Drawing.Size(182, 111)
        Me.txtHorizons4.TabIndex = 285
        Me._lstLayers_3.BackColor = System.Drawing.SystemColors.Window
        Me._lstLayers_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lstLayers_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lstLayers_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstLayers.SetIndex(Me._lstLayers_3, CType(3, Short))
        Me._lstLayers_3.ItemHeight = 14
        Me._lstLayers_3.Location = New System.Drawing.Point(152, 48)
        Me._lstLayers_3.Name = "_lstLayers_3"
        Me._lstLayers_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lstLayers_3.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me._lstLayers_3.Size = New System.Drawing.Size(97, 270)
        Me._lstLayers_3.TabIndex = 221
        Me._lstOutputs_3.BackColor = System.Drawing.SystemColors.Window
        Me._lstOutputs_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lstOutputs_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lstOutputs_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstOutputs.SetIndex(Me._lstOutputs_3, CType(3, Short))
        Me._lstOutputs_3.Location = New System.Drawing.Point(16, 48)
        Me._lstOutputs_3.Name = "_lstOutputs_3"
        Me._lstOutputs_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lstOutputs_3.Size = New System.Drawing.Size(121, 274)
        Me._lstOutputs_3.TabIndex = 218
        Me._Check3_0.BackColor = System.Drawing.SystemColors.Control
        Me._Check3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check3_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check3_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check3.SetIndex(Me._Check3_0, CType(0, Short))
        Me._Check3_0.Location = New System.Drawing.Point(184, 184)
        Me._Check3_0.Name = "_Check3_0"
        Me._Check3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check3_0.Size = New System.Drawing.Size(73, 13)
        Me._Check3_0.TabIndex = 213
        Me._Check3_0.Text = "TMPOR"
        Me._Check3_0.UseVisualStyleBackColor = False
        Me._Text3_0.AcceptsReturn = True
        Me._Text3_0.BackColor = System.Drawing.SystemColors.Window
        Me._Text3_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Text3_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text3_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text3_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text3.SetIndex(Me._Text3_0, CType(0, Short))
        Me._Text3_0.Location = New System.Drawing.Point(296, 184)
        Me._Text3_0.MaxLength = 0
        Me._Text3_0.Name = "_Text3_0"
        Me._Text3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text3_0.Size = New System.Drawing.Size(25, 20)
        Me._Text3_0.TabIndex = 212
        Me._Text4_0.AcceptsReturn = True
        Me._Text4_0.BackColor = System.Drawing.SystemColors.Window
        Me._Text4_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Text4_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text4_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text4_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text4.SetIndex(Me._Text4_0, CType(0, Short))
        Me._Text4_0.Location = New System.Drawing.Point(344, 184)
        Me._Text4_0.MaxLength = 0
        Me._Text4_0.Name = "_Text4_0"
        Me._Text4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text4_0.Size = New System.Drawing.Size(25, 20)
        Me._Text4_0.TabIndex = 211
        Me.txtValue.AcceptsReturn = True
        Me.txtValue.BackColor = System.Drawing.SystemColors.Window
        Me.txtValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtValue.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtValue.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValue.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtValue.Location = New System.Drawing.Point(248, 216)
        Me.txtValue.MaxLength = 0
        Me.txtValue.Name = "txtValue"
        Me.txtValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtValue.Size = New System.Drawing.Size(25, 20)
        Me.txtValue.TabIndex = 205
        Me.txtValue.Visible = False
        Me._chkParameters_10.BackColor = System.Drawing.SystemColors.Control
        Me._chkParameters_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkParameters_10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkParameters_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkParameters.SetIndex(Me._chkParameters_10, CType(10, Short))
        Me._chkParameters_10.Location = New System.Drawing.Point(184, 160)
        Me._chkParameters_10.Name = "_chkParameters_10"
        Me._chkParameters_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkParameters_10.Size = New System.Drawing.Size(81, 17)
        Me._chkParameters_10.TabIndex = 181
        Me._chkParameters_10.Text = "TPORV"
        Me._chkParameters_10.UseVisualStyleBackColor = False
        Me._chkParameters_5.BackColor = System.Drawing.SystemColors.Control
        Me._chkParameters_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkParameters_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkParameters_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkParameters.SetIndex(Me._chkParameters_5, CType(5, Short))
        Me._chkParameters_5.Location = New System.Drawing.Point(16, 184)
        Me._chkParameters_5.Name = "_chkParameters_5"
        Me._chkParameters_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkParameters_5.Size = New System.Drawing.Size(73, 17)
        Me._chkParameters_5.TabIndex = 180
        Me._chkParameters_5.Text = "KSATMIN"
        Me._chkParameters_5.UseVisualStyleBackColor = False
        Me._chkParameters_9.BackColor = System.Drawing.SystemColors.Control
        Me._chkParameters_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkParameters_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkParameters_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkParameters.SetIndex(Me._chkParameters_9, CType(9, Short))
        Me._chkParameters_9.Location = New System.Drawing.Point(184, 136)
        Me._chkParameters_9.Name = "_chkParameters_9"
        Me._chkParameters_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkParameters_9.Size = New System.Drawing.Size(73, 17)
        Me._chkParameters_9.TabIndex = 179
        Me._chkParameters_9.Text = "TSEXT"
        Me._chkParameters_9.UseVisualStyleBackColor = False
        Me._chkParameters_8.BackColor = System.Drawing.SystemColors.Control
        Me._chkParameters_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkParameters_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkParameters_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkParameters.SetIndex(Me._chkParameters_8, CType(8, Short))
        Me._chkParameters_8.Location = New System.Drawing.Point(205, 89)
        Me._chkParameters_8.Name = "_chkParameters_8"
        Me._chkParameters_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkParameters_8.Size = New System.Drawing.Size(105, 17)
        Me._chkParameters_8.TabIndex = 178
        Me._chkParameters_8.Text = "TRAP_AIR"
        Me._chkParameters_8.UseVisualStyleBackColor = False
        Me._chkParameters_8.Visible = False
        Me._chkParameters_7.BackColor = System.Drawing.SystemColors.Control
        Me._chkParameters_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkParameters_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkParameters_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkParameters.SetIndex(Me._chkParameters_7, CType(7, Short))
        Me._chkParameters_7.Location = New System.Drawing.Point(184, 88)
        Me._chkParameters_7.Name = "_chkParameters_7"
        Me._chkParameters_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkParameters_7.Size = New System.Drawing.Size(73, 17)
        Me._chkParameters_7.TabIndex = 177
        Me._chkParameters_7.Text = "ASCALE"
        Me._chkParameters_7.UseVisualStyleBackColor = False
        Me._chkParameters_6.BackColor = System.Drawing.SystemColors.Control
        Me._chkParameters_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkParameters_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkParameters_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkParameters.SetIndex(Me._chkParameters_6, CType(6, Short))
        Me._chkParameters_6.Location = New System.Drawing.Point(184, 64)
        Me._chkParameters_6.Name = "_chkParameters_6"
        Me._chkParameters_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkParameters_6.Size = New System.Drawing.Size(49, 17)
        Me._chkParameters_6.TabIndex = 176
        Me._chkParameters_6.Text = "ZN"
        Me._chkParameters_6.UseVisualStyleBackColor = False
        Me._chkParameters_4.BackColor = System.Drawing.SystemColors.Control
        Me._chkParameters_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkParameters_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkParameters_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkParameters.SetIndex(Me._chkParameters_4, CType(4, Short))
        Me._chkParameters_4.Location = New System.Drawing.Point(16, 160)
        Me._chkParameters_4.Name = "_chkParameters_4"
        Me._chkParameters_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkParameters_4.Size = New System.Drawing.Size(57, 17)
        Me._chkParameters_4.TabIndex = 175
        Me._chkParameters_4.Text = "KSM"
        Me._chkParameters_4.UseVisualStyleBackColor = False
        Me._chkParameters_3.BackColor = System.Drawing.SystemColors.Control
        Me._chkParameters_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkParameters_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkParameters_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkParameters.SetIndex(Me._chkParameters_3, CType(3, Short))
        Me._chkParameters_3.Location = New System.Drawing.Point(16, 136)
        Me._chkParameters_3.Name = "_chkParameters_3"
        Me._chkParameters_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkParameters_3.Size = New System.Drawing.Size(73, 17)
        Me._chkParameters_3.TabIndex = 174
        Me._chkParameters_3.Text = "ZLAMB"
        Me._chkParameters_3.UseVisualStyleBackColor = False
        Me._chkParameters_2.BackColor = System.Drawing.SystemColors.Control
        Me._chkParameters_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkParameters_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkParameters_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkParameters.SetIndex(Me._chkParameters_2, CType(2, Short))
        Me._chkParameters_2.Location = New System.Drawing.Point(16, 112)
        Me._chkParameters_2.Name = "_chkParameters_2"
        Me._chkParameters_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkParameters_2.Size = New System.Drawing.Size(65, 17)
        Me._chkParameters_2.TabIndex = 173
        Me._chkParameters_2.Text = "XMPOR"
        Me._chkParameters_2.UseVisualStyleBackColor = False
        Me._chkParameters_1.BackColor = System.Drawing.SystemColors.Control
        Me._chkParameters_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkParameters_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkParameters_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkParameters.SetIndex(Me._chkParameters_1, CType(1, Short))
        Me._chkParameters_1.Location = New System.Drawing.Point(16, 88)
        Me._chkParameters_1.Name = "_chkParameters_1"
        Me._chkParameters_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkParameters_1.Size = New System.Drawing.Size(49, 17)
        Me._chkParameters_1.TabIndex = 172
        Me._chkParameters_1.Text = "Z"
        Me._chkParameters_1.UseVisualStyleBackColor = False
        Me._chkParameters_0.BackColor = System.Drawing.SystemColors.Control
        Me._chkParameters_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkParameters_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkParameters_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkParameters.SetIndex(Me._chkParameters_0, CType(0, Short))
        Me._chkParameters_0.Location = New System.Drawing.Point(16, 64)
        Me._chkParameters_0.Name = "_chkParameters_0"
        Me._chkParameters_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkParameters_0.Size = New System.Drawing.Size(73, 17)
        Me._chkParameters_0.TabIndex = 171
        Me._chkParameters_0.Text = "GAMMA"
        Me._chkParameters_0.UseVisualStyleBackColor = False
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(255, 48)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(193, 73)
        Me.Label23.TabIndex = 245
        Me.Label23.Text = "For selection of multiple output layers, use Ctrl and Shift keys according to Win" & _
            "dows conventions."
        Me._lblSelectedLayers_3.BackColor = System.Drawing.SystemColors.Control
        Me._lblSelectedLayers_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._lblSelectedLayers_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSelectedLayers_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSelectedLayers_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelectedLayers.SetIndex(Me._lblSelectedLayers_3, CType(3, Short))
        Me._lblSelectedLayers_3.Location = New System.Drawing.Point(256, 256)
        Me._lblSelectedLayers_3.Name = "_lblSelectedLayers_3"
        Me._lblSelectedLayers_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSelectedLayers_3.Size = New System.Drawing.Size(225, 73)
        Me._lblSelectedLayers_3.TabIndex = 237
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(152, 32)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(81, 17)
        Me.Label18.TabIndex = 229
        Me.Label18.Text = "Selected layers:"
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(16, 32)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(81, 17)
        Me.Label17.TabIndex = 228
        Me.Label17.Text = "Outputs"
        Me._lblFirst_0.BackColor = System.Drawing.SystemColors.Window
        Me._lblFirst_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblFirst_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFirst_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblFirst_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFirst.SetIndex(Me._lblFirst_0, CType(0, Short))
        Me._lblFirst_0.Location = New System.Drawing.Point(96, 64)
        Me._lblFirst_0.Name = "_lblFirst_0"
        Me._lblFirst_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFirst_0.Size = New System.Drawing.Size(25, 17)
        Me._lblFirst_0.TabIndex = 182
        Me._lblFirst_1.BackColor = System.Drawing.SystemColors.Window
        Me._lblFirst_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblFirst_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFirst_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblFirst_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFirst.SetIndex(Me._lblFirst_1, CType(1, Short))
        Me._lblFirst_1.Location = New System.Drawing.Point(96, 88)
        Me._lblFirst_1.Name = "_lblFirst_1"
        Me._lblFirst_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFirst_1.Size = New System.Drawing.Size(25, 17)
        Me._lblFirst_1.TabIndex = 193
        Me._lblFirst_5.BackColor = System.Drawing.SystemColors.Window
        Me._lblFirst_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblFirst_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFirst_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblFirst_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFirst.SetIndex(Me._lblFirst_5, CType(5, Short))
        Me._lblFirst_5.Location = New System.Drawing.Point(96, 184)
        Me._lblFirst_5.Name = "_lblFirst_5"
        Me._lblFirst_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFirst_5.Size = New System.Drawing.Size(25, 17)
        Me._lblFirst_5.TabIndex = 191
        Me._lblFirst_4.BackColor = System.Drawing.SystemColors.Window
        Me._lblFirst_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblFirst_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFirst_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblFirst_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFirst.SetIndex(Me._lblFirst_4, CType(4, Short))
        Me._lblFirst_4.Location = New System.Drawing.Point(96, 160)
        Me._lblFirst_4.Name = "_lblFirst_4"
        Me._lblFirst_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFirst_4.Size = New System.Drawing.Size(25, 17)
        Me._lblFirst_4.TabIndex = 189
        Me._lblFirst_3.BackColor = System.Drawing.SystemColors.Window
        Me._lblFirst_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblFirst_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFirst_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblFirst_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFirst.SetIndex(Me._lblFirst_3, CType(3, Short))
        Me._lblFirst_3.Location = New System.Drawing.Point(96, 136)
        Me._lblFirst_3.Name = "_lblFirst_3"
        Me._lblFirst_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFirst_3.Size = New System.Drawing.Size(25, 17)
        Me._lblFirst_3.TabIndex = 187
        Me._lblFirst_2.BackColor = System.Drawing.SystemColors.Window
        Me._lblFirst_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblFirst_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFirst_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblFirst_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFirst.SetIndex(Me._lblFirst_2, CType(2, Short))
        Me._lblFirst_2.Location = New System.Drawing.Point(96, 112)
        Me._lblFirst_2.Name = "_lblFirst_2"
        Me._lblFirst_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFirst_2.Size = New System.Drawing.Size(25, 17)
        Me._lblFirst_2.TabIndex = 183
        Me._lblFirst_6.BackColor = System.Drawing.SystemColors.Window
        Me._lblFirst_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblFirst_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFirst_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblFirst_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFirst.SetIndex(Me._lblFirst_6, CType(6, Short))
        Me._lblFirst_6.Location = New System.Drawing.Point(264, 64)
        Me._lblFirst_6.Name = "_lblFirst_6"
        Me._lblFirst_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFirst_6.Size = New System.Drawing.Size(25, 17)
        Me._lblFirst_6.TabIndex = 286
        Me._lblFirst_7.BackColor = System.Drawing.SystemColors.Window
        Me._lblFirst_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblFirst_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFirst_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblFirst_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFirst.SetIndex(Me._lblFirst_7, CType(7, Short))
        Me._lblFirst_7.Location = New System.Drawing.Point(264, 88)
        Me._lblFirst_7.Name = "_lblFirst_7"
        Me._lblFirst_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFirst_7.Size = New System.Drawing.Size(25, 17)
        Me._lblFirst_7.TabIndex = 287
        Me._lblFirst_8.BackColor = System.Drawing.SystemColors.Window
        Me._lblFirst_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblFirst_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFirst_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblFirst_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFirst.SetIndex(Me._lblFirst_8, CType(8, Short))
        Me._lblFirst_8.Location = New System.Drawing.Point(264, 89)
        Me._lblFirst_8.Name = "_lblFirst_8"
        Me._lblFirst_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFirst_8.Size = New System.Drawing.Size(25, 17)
        Me._lblFirst_8.TabIndex = 288
        Me._lblFirst_8.Visible = False
        Me._lblFirst_9.BackColor = System.Drawing.SystemColors.Window
        Me._lblFirst_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblFirst_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFirst_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblFirst_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFirst.SetIndex(Me._lblFirst_9, CType(9, Short))
        Me._lblFirst_9.Location = New System.Drawing.Point(264, 136)
        Me._lblFirst_9.Name = "_lblFirst_9"
        Me._lblFirst_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFirst_9.Size = New System.Drawing.Size(25, 17)
        Me._lblFirst_9.TabIndex = 289
        Me._lblFirst_10.BackColor = System.Drawing.SystemColors.Window
        Me._lblFirst_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblFirst_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFirst_10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblFirst_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFirst.SetIndex(Me._lblFirst_10, CType(10, Short))
        Me._lblFirst_10.Location = New System.Drawing.Point(264, 160)
        Me._lblFirst_10.Name = "_lblFirst_10"
        Me._lblFirst_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFirst_10.Size = New System.Drawing.Size(25, 17)
        Me._lblFirst_10.TabIndex = 290
        Me._lblLast_0.BackColor = System.Drawing.SystemColors.Window
        Me._lblLast_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblLast_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblLast_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblLast_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblLast.SetIndex(Me._lblLast_0, CType(0, Short))
        Me._lblLast_0.Location = New System.Drawing.Point(128, 64)
        Me._lblLast_0.Name = "_lblLast_0"
        Me._lblLast_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLast_0.Size = New System.Drawing.Size(25, 17)
        Me._lblLast_0.TabIndex = 291
        Me._lblLast_1.BackColor = System.Drawing.SystemColors.Window
        Me._lblLast_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblLast_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblLast_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblLast_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblLast.SetIndex(Me._lblLast_1, CType(1, Short))
        Me._lblLast_1.Location = New System.Drawing.Point(128, 88)
        Me._lblLast_1.Name = "_lblLast_1"
        Me._lblLast_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLast_1.Size = New System.Drawing.Size(25, 17)
        Me._lblLast_1.TabIndex = 292
        Me._lblLast_2.BackColor = System.Drawing.SystemColors.Window
        Me._lblLast_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblLast_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblLast_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblLast_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblLast.SetIndex(Me._lblLast_2, CType(2, Short))
        Me._lblLast_2.Location = New System.Drawing.Point(128, 112)
        Me._lblLast_2.Name = "_lblLast_2"
        Me._lblLast_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLast_2.Size = New System.Drawing.Size(25, 17)
        Me._lblLast_2.TabIndex = 293
        Me._lblLast_3.BackColor = System.Drawing.SystemColors.Window
        Me._lblLast_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblLast_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblLast_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblLast_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblLast.SetIndex(Me._lblLast_3, CType(3, Short))
        Me._lblLast_3.Location = New System.Drawing.Point(128, 136)
        Me._lblLast_3.Name = "_lblLast_3"
        Me._lblLast_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLast_3.Size = New System.Drawing.Size(25, 17)
        Me._lblLast_3.TabIndex = 294
        Me._lblLast_4.BackColor = System.Drawing.SystemColors.Window
        Me._lblLast_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblLast_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblLast_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblLast_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblLast.SetIndex(Me._lblLast_4, CType(4, Short))
        Me._lblLast_4.Location = New System.Drawing.Point(128, 160)
        Me._lblLast_4.Name = "_lblLast_4"
        Me._lblLast_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLast_4.Size = New System.Drawing.Size(25, 17)
        Me._lblLast_4.TabIndex = 295
        Me._lblLast_5.BackColor = System.Drawing.SystemColors.Window
        Me._lblLast_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblLast_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblLast_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblLast_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblLast.SetIndex(Me._lblLast_5, CType(5, Short))
        Me._lblLast_5.Location = New System.Drawing.Point(128, 184)
        Me._lblLast_5.Name = "_lblLast_5"
        Me._lblLast_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLast_5.Size = New System.Drawing.Size(25, 17)
        Me._lblLast_5.TabIndex = 296
        Me._lblLast_6.BackColor = System.Drawing.SystemColors.Window
        Me._lblLast_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblLast_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblLast_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblLast_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblLast.SetIndex(Me._lblLast_6, CType(6, Short))
        Me._lblLast_6.Location = New System.Drawing.Point(296, 64)
        Me._lblLast_6.Name = "_lblLast_6"
        Me._lblLast_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLast_6.Size = New System.Drawing.Size(25, 17)
        Me._lblLast_6.TabIndex = 297
        Me._lblLast_7.BackColor = System.Drawing.SystemColors.Window
        Me._lblLast_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblLast_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblLast_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblLast_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblLast.SetIndex(Me._lblLast_7, CType(7, Short))
        Me._lblLast_7.Location = New System.Drawing.Point(296, 88)
        Me._lblLast_7.Name = "_lblLast_7"
        Me._lblLast_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLast_7.Size = New System.Drawing.Size(25, 17)
        Me._lblLast_7.TabIndex = 298
        Me._lblLast_8.BackColor = System.Drawing.SystemColors.Window
        Me._lblLast_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblLast_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblLast_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblLast_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblLast.SetIndex(Me._lblLast_8, CType(8, Short))
        Me._lblLast_8.Location = New System.Drawing.Point(296, 89)
        Me._lblLast_8.Name = "_lblLast_8"
        Me._lblLast_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLast_8.Size = New System.Drawing.Size(25, 17)
        Me._lblLast_8.TabIndex = 299
        Me._lblLast_8.Visible = False
        Me._lblLast_9.BackColor = System.Drawing.SystemColors.Window
        Me._lblLast_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblLast_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblLast_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblLast_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblLast.SetIndex(Me._lblLast_9, CType(9, Short))
        Me._lblLast_9.Location = New System.Drawing.Point(296, 136)
        Me._lblLast_9.Name = "_lblLast_9"
        Me._lblLast_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLast_9.Size = New System.Drawing.Size(25, 17)
        Me._lblLast_9.TabIndex = 300
        Me._lblLast_10.BackColor = System.Drawing.SystemColors.Window
        Me._lblLast_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblLast_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblLast_10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblLast_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblLast.SetIndex(Me._lblLast_10, CType(10, Short))
        Me._lblLast_10.Location = New System.Drawing.Point(296, 160)
        Me._lblLast_10.Name = "_lblLast_10"
        Me._lblLast_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLast_10.Size = New System.Drawing.Size(25, 17)
        Me._lblLast_10.TabIndex = 301
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(144, 416)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(33, 17)
        Me.Label8.TabIndex = 170
        Me.Label8.Text = "Label8"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label8.Visible = False
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(8, 416)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(145, 17)
        Me.Label7.TabIndex = 169
        Me.Label7.Text = "Number of numerical layers:"
        Me.Label7.Visible = False
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(0, 344)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(689, 57)
        Me.Label1.TabIndex = 2
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(696, 446)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me.SSTab1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(2, 21)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CfrmOutput"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Outputs"
        Me.SSTab1.ResumeLayout(False)
        _SSTab1_TabPage0.ResumeLayout(False)
        _SSTab1_TabPage0.PerformLayout()
        Me.Frame8.ResumeLayout(False)
        _SSTab1_TabPage1.ResumeLayout(False)
        Me.Frame2.ResumeLayout(False)
        Me.Frame3.ResumeLayout(False)
        Me.Frame4.ResumeLayout(False)
        Me.Frame5.ResumeLayout(False)
        Me.Frame6.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        _SSTab1_TabPage2.ResumeLayout(False)
        _SSTab1_TabPage2.PerformLayout()
        Me.Frame9.ResumeLayout(False)
        _SSTab1_TabPage3.ResumeLayout(False)
        _SSTab1_TabPage3.PerformLayout()
        Me.Frame7.ResumeLayout(False)
        _SSTab1_TabPage4.ResumeLayout(False)
        _SSTab1_TabPage4.PerformLayout()
        CType(Me.Check1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Check10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Check11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Check13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Check14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Check2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Check3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Check4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Check5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Check6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Check7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Check8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Check9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkParameters, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdSelectAllSolute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdSelectAllWater, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdHorizons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFirst, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLast, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSelectedLayers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstLayers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstOutputs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
