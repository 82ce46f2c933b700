Partial Class CfrmOutput
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.cmdCancel = New System.Windows.Forms.Button
		Me.Command1 = New System.Windows.Forms.Button
		Me.SSTab1 = New System.Windows.Forms.TabControl
		Me._SSTab1_TabPage0 = New System.Windows.Forms.TabPage
		Me.txtHorizons1 = New System.Windows.Forms.TextBox
		Me._lstLayers_0 = New System.Windows.Forms.ListBox
		Me._lstOutputs_0 = New System.Windows.Forms.CheckedListBox
		Me._Text4_3 = New System.Windows.Forms.TextBox
		Me._Text3_3 = New System.Windows.Forms.TextBox
		Me._Text4_2 = New System.Windows.Forms.TextBox
		Me._Text3_2 = New System.Windows.Forms.TextBox
		Me._Text4_1 = New System.Windows.Forms.TextBox
		Me._Text3_1 = New System.Windows.Forms.TextBox
		Me._Text2_8 = New System.Windows.Forms.TextBox
		Me._Text1_8 = New System.Windows.Forms.TextBox
		Me._Check1_8 = New System.Windows.Forms.CheckBox
		Me._Text2_7 = New System.Windows.Forms.TextBox
		Me._Text2_6 = New System.Windows.Forms.TextBox
		Me._Text2_5 = New System.Windows.Forms.TextBox
		Me._Text2_4 = New System.Windows.Forms.TextBox
		Me._Text2_3 = New System.Windows.Forms.TextBox
		Me._Text2_2 = New System.Windows.Forms.TextBox
		Me._Text2_1 = New System.Windows.Forms.TextBox
		Me._Text2_0 = New System.Windows.Forms.TextBox
		Me._Text1_7 = New System.Windows.Forms.TextBox
		Me._Text1_6 = New System.Windows.Forms.TextBox
		Me._Text1_5 = New System.Windows.Forms.TextBox
		Me._Text1_4 = New System.Windows.Forms.TextBox
		Me._Text1_3 = New System.Windows.Forms.TextBox
		Me._Text1_2 = New System.Windows.Forms.TextBox
		Me._Text1_1 = New System.Windows.Forms.TextBox
		Me._Text1_0 = New System.Windows.Forms.TextBox
		Me._Check1_7 = New System.Windows.Forms.CheckBox
		Me._Check1_6 = New System.Windows.Forms.CheckBox
		Me._Check1_5 = New System.Windows.Forms.CheckBox
		Me._Check1_4 = New System.Windows.Forms.CheckBox
		Me._Check1_3 = New System.Windows.Forms.CheckBox
		Me._Check1_2 = New System.Windows.Forms.CheckBox
		Me._Check1_1 = New System.Windows.Forms.CheckBox
		Me._Check1_0 = New System.Windows.Forms.CheckBox
		Me.Frame8 = New System.Windows.Forms.GroupBox
		Me._Check2_1 = New System.Windows.Forms.CheckBox
		Me.Label19 = New System.Windows.Forms.Label
		Me._lblSelectedLayers_0 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me._SSTab1_TabPage1 = New System.Windows.Forms.TabPage
		Me._cmdSelectAllWater_1 = New System.Windows.Forms.Button
		Me._cmdSelectAllWater_0 = New System.Windows.Forms.Button
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me._Check5_3 = New System.Windows.Forms.CheckBox
		Me._Check5_4 = New System.Windows.Forms.CheckBox
		Me._Check8_0 = New System.Windows.Forms.CheckBox
		Me._Check8_1 = New System.Windows.Forms.CheckBox
		Me._Check4_1 = New System.Windows.Forms.CheckBox
		Me._Check4_0 = New System.Windows.Forms.CheckBox
		Me._Check2_0 = New System.Windows.Forms.CheckBox
		Me.Frame3 = New System.Windows.Forms.GroupBox
		Me._Check5_8 = New System.Windows.Forms.CheckBox
		Me._Check5_5 = New System.Windows.Forms.CheckBox
		Me._Check5_6 = New System.Windows.Forms.CheckBox
		Me._Check5_7 = New System.Windows.Forms.CheckBox
		Me._Check5_9 = New System.Windows.Forms.CheckBox
		Me.Frame4 = New System.Windows.Forms.GroupBox
		Me._Check3_1 = New System.Windows.Forms.CheckBox
		Me._Check3_2 = New System.Windows.Forms.CheckBox
		Me._Check9_0 = New System.Windows.Forms.CheckBox
		Me._Check3_3 = New System.Windows.Forms.CheckBox
		Me._Check9_1 = New System.Windows.Forms.CheckBox
		Me._Check7_0 = New System.Windows.Forms.CheckBox
		Me._Check7_1 = New System.Windows.Forms.CheckBox
		Me._Check7_3 = New System.Windows.Forms.CheckBox
		Me._Check7_2 = New System.Windows.Forms.CheckBox
		Me.Frame5 = New System.Windows.Forms.GroupBox
		Me._Check5_17 = New System.Windows.Forms.CheckBox
		Me._Check5_10 = New System.Windows.Forms.CheckBox
		Me._Check5_11 = New System.Windows.Forms.CheckBox
		Me._Check6_1 = New System.Windows.Forms.CheckBox
		Me.Frame6 = New System.Windows.Forms.GroupBox
		Me._Check2_3 = New System.Windows.Forms.CheckBox
		Me._Check2_4 = New System.Windows.Forms.CheckBox
		Me._Check2_2 = New System.Windows.Forms.CheckBox
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me._Check6_6 = New System.Windows.Forms.CheckBox
		Me._Check5_12 = New System.Windows.Forms.CheckBox
		Me._Check6_5 = New System.Windows.Forms.CheckBox
		Me._Check5_0 = New System.Windows.Forms.CheckBox
		Me._Check6_4 = New System.Windows.Forms.CheckBox
		Me._Check5_1 = New System.Windows.Forms.CheckBox
		Me._Check6_3 = New System.Windows.Forms.CheckBox
		Me._Check5_2 = New System.Windows.Forms.CheckBox
		Me._Check6_2 = New System.Windows.Forms.CheckBox
		Me._Check5_13 = New System.Windows.Forms.CheckBox
		Me._Check6_0 = New System.Windows.Forms.CheckBox
		Me._Check5_14 = New System.Windows.Forms.CheckBox
		Me._Check5_16 = New System.Windows.Forms.CheckBox
		Me._Check5_15 = New System.Windows.Forms.CheckBox
		Me._SSTab1_TabPage2 = New System.Windows.Forms.TabPage
		Me.txtHorizons2 = New System.Windows.Forms.TextBox
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label13 = New System.Windows.Forms.Label
		Me.Label14 = New System.Windows.Forms.Label
		Me._lblSelectedLayers_1 = New System.Windows.Forms.Label
		Me.Label20 = New System.Windows.Forms.Label
		Me.Frame9 = New System.Windows.Forms.GroupBox
		Me._Check11_0 = New System.Windows.Forms.CheckBox
		Me._Check11_3 = New System.Windows.Forms.CheckBox
		Me._Check11_2 = New System.Windows.Forms.CheckBox
		Me._Check11_1 = New System.Windows.Forms.CheckBox
		Me._Check10_0 = New System.Windows.Forms.CheckBox
		Me._Check10_1 = New System.Windows.Forms.CheckBox
		Me._Check10_2 = New System.Windows.Forms.CheckBox
		Me._Check10_3 = New System.Windows.Forms.CheckBox
		Me._Check10_4 = New System.Windows.Forms.CheckBox
		Me._Check10_5 = New System.Windows.Forms.CheckBox
		Me._Check10_6 = New System.Windows.Forms.CheckBox
		Me._Text5_0 = New System.Windows.Forms.TextBox
		Me._Text5_1 = New System.Windows.Forms.TextBox
		Me._Text5_2 = New System.Windows.Forms.TextBox
		Me._Text5_3 = New System.Windows.Forms.TextBox
		Me._Text5_4 = New System.Windows.Forms.TextBox
		Me._Text5_5 = New System.Windows.Forms.TextBox
		Me._Text5_6 = New System.Windows.Forms.TextBox
		Me._Text6_0 = New System.Windows.Forms.TextBox
		Me._Text6_1 = New System.Windows.Forms.TextBox
		Me._Text6_2 = New System.Windows.Forms.TextBox
		Me._Text6_3 = New System.Windows.Forms.TextBox
		Me._Text6_4 = New System.Windows.Forms.TextBox
		Me._Text6_5 = New System.Windows.Forms.TextBox
		Me._Text6_6 = New System.Windows.Forms.TextBox
		Me._Check10_7 = New System.Windows.Forms.CheckBox
		Me._Text5_7 = New System.Windows.Forms.TextBox
		Me._Text6_7 = New System.Windows.Forms.TextBox
		Me._Check10_8 = New System.Windows.Forms.CheckBox
		Me._Text5_8 = New System.Windows.Forms.TextBox
		Me._Text6_8 = New System.Windows.Forms.TextBox
		Me._lstOutputs_1 = New System.Windows.Forms.CheckedListBox
		Me._lstLayers_1 = New System.Windows.Forms.ListBox
		Me._SSTab1_TabPage3 = New System.Windows.Forms.TabPage
		Me.txtHorizons3 = New System.Windows.Forms.TextBox
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label15 = New System.Windows.Forms.Label
		Me.Label16 = New System.Windows.Forms.Label
		Me._lblSelectedLayers_2 = New System.Windows.Forms.Label
		Me.Label21 = New System.Windows.Forms.Label
		Me._lstLayers_2 = New System.Windows.Forms.ListBox
		Me._lstOutputs_2 = New System.Windows.Forms.CheckedListBox
		Me.Command2 = New System.Windows.Forms.Button
		Me._Check13_0 = New System.Windows.Forms.CheckBox
		Me._Check13_1 = New System.Windows.Forms.CheckBox
		Me._Check13_2 = New System.Windows.Forms.CheckBox
		Me._Check13_3 = New System.Windows.Forms.CheckBox
		Me._Check13_4 = New System.Windows.Forms.CheckBox
		Me._Check13_5 = New System.Windows.Forms.CheckBox
		Me._Check13_6 = New System.Windows.Forms.CheckBox
		Me._Check13_7 = New System.Windows.Forms.CheckBox
		Me._Check13_8 = New System.Windows.Forms.CheckBox
		Me._Check13_9 = New System.Windows.Forms.CheckBox
		Me._Check13_10 = New System.Windows.Forms.CheckBox
		Me._Check13_11 = New System.Windows.Forms.CheckBox
		Me._Check13_12 = New System.Windows.Forms.CheckBox
		Me._Check13_13 = New System.Windows.Forms.CheckBox
		Me._Check13_14 = New System.Windows.Forms.CheckBox
		Me._Text9_0 = New System.Windows.Forms.TextBox
		Me._Text9_1 = New System.Windows.Forms.TextBox
		Me._Text9_2 = New System.Windows.Forms.TextBox
		Me._Text9_3 = New System.Windows.Forms.TextBox
		Me._Text9_4 = New System.Windows.Forms.TextBox
		Me._Text9_5 = New System.Windows.Forms.TextBox
		Me._Text9_6 = New System.Windows.Forms.TextBox
		Me._Text9_7 = New System.Windows.Forms.TextBox
		Me._Text9_8 = New System.Windows.Forms.TextBox
		Me._Text9_9 = New System.Windows.Forms.TextBox
		Me._Text9_10 = New System.Windows.Forms.TextBox
		Me._Text9_11 = New System.Windows.Forms.TextBox
		Me._Text9_12 = New System.Windows.Forms.TextBox
		Me._Text9_13 = New System.Windows.Forms.TextBox
		Me._Text9_14 = New System.Windows.Forms.TextBox
		Me._Text10_0 = New System.Windows.Forms.TextBox
		Me._Text10_1 = New System.Windows.Forms.TextBox
		Me._Text10_2 = New System.Windows.Forms.TextBox
		Me._Text10_3 = New System.Windows.Forms.TextBox
		Me._Text10_4 = New System.Windows.Forms.TextBox
		Me._Text10_5 = New System.Windows.Forms.TextBox
		Me._Text10_6 = New System.Windows.Forms.TextBox
		Me._Text10_7 = New System.Windows.Forms.TextBox
		Me._Text10_8 = New System.Windows.Forms.TextBox
		Me._Text10_9 = New System.Windows.Forms.TextBox
		Me._Text10_10 = New System.Windows.Forms.TextBox
		Me._Text10_11 = New System.Windows.Forms.TextBox
		Me._Text10_12 = New System.Windows.Forms.TextBox
		Me._Text10_13 = New System.Windows.Forms.TextBox
		Me._Text10_14 = New System.Windows.Forms.TextBox
		Me.Frame7 = New System.Windows.Forms.GroupBox
		Me._cmdSelectAllSolute_1 = New System.Windows.Forms.Button
		Me._cmdSelectAllSolute_0 = New System.Windows.Forms.Button
		Me._Check14_31 = New System.Windows.Forms.CheckBox
		Me._Check14_30 = New System.Windows.Forms.CheckBox
		Me._Check14_29 = New System.Windows.Forms.CheckBox
		Me._Check14_28 = New System.Windows.Forms.CheckBox
		Me._Check14_27 = New System.Windows.Forms.CheckBox
		Me._Check14_26 = New System.Windows.Forms.CheckBox
		Me._Check14_25 = New System.Windows.Forms.CheckBox
		Me._Check14_24 = New System.Windows.Forms.CheckBox
		Me._Check14_23 = New System.Windows.Forms.CheckBox
		Me._Check14_22 = New System.Windows.Forms.CheckBox
		Me._Check14_21 = New System.Windows.Forms.CheckBox
		Me._Check14_20 = New System.Windows.Forms.CheckBox
		Me._Check14_19 = New System.Windows.Forms.CheckBox
		Me._Check14_18 = New System.Windows.Forms.CheckBox
		Me._Check14_17 = New System.Windows.Forms.CheckBox
		Me._Check14_16 = New System.Windows.Forms.CheckBox
		Me._Check14_15 = New System.Windows.Forms.CheckBox
		Me._Check14_14 = New System.Windows.Forms.CheckBox
		Me._Check14_13 = New System.Windows.Forms.CheckBox
		Me._Check14_12 = New System.Windows.Forms.CheckBox
		Me._Check14_11 = New System.Windows.Forms.CheckBox
		Me._Check14_10 = New System.Windows.Forms.CheckBox
		Me._Check14_9 = New System.Windows.Forms.CheckBox
		Me._Check14_8 = New System.Windows.Forms.CheckBox
		Me._Check14_7 = New System.Windows.Forms.CheckBox
		Me._Check14_6 = New System.Windows.Forms.CheckBox
		Me._Check14_5 = New System.Windows.Forms.CheckBox
		Me._Check14_4 = New System.Windows.Forms.CheckBox
		Me._Check14_3 = New System.Windows.Forms.CheckBox
		Me._Check14_2 = New System.Windows.Forms.CheckBox
		Me._Check14_1 = New System.Windows.Forms.CheckBox
		Me._Check14_0 = New System.Windows.Forms.CheckBox
		Me.Command3 = New System.Windows.Forms.Button
		Me.Label9 = New System.Windows.Forms.Label
		Me._Check11_8 = New System.Windows.Forms.CheckBox
		Me._Check11_7 = New System.Windows.Forms.CheckBox
		Me._Check11_6 = New System.Windows.Forms.CheckBox
		Me._Check11_5 = New System.Windows.Forms.CheckBox
		Me._Check11_4 = New System.Windows.Forms.CheckBox
		Me._SSTab1_TabPage4 = New System.Windows.Forms.TabPage
		Me.txtHorizons4 = New System.Windows.Forms.TextBox
		Me._lstLayers_3 = New System.Windows.Forms.ListBox
		Me._lstOutputs_3 = New System.Windows.Forms.CheckedListBox
		Me._Check3_0 = New System.Windows.Forms.CheckBox
		Me._Text3_0 = New System.Windows.Forms.TextBox
		Me._Text4_0 = New System.Windows.Forms.TextBox
		Me.txtValue = New System.Windows.Forms.TextBox
		Me._chkParameters_10 = New System.Windows.Forms.CheckBox
		Me._chkParameters_5 = New System.Windows.Forms.CheckBox
		Me._chkParameters_9 = New System.Windows.Forms.CheckBox
		Me._chkParameters_8 = New System.Windows.Forms.CheckBox
		Me._chkParameters_7 = New System.Windows.Forms.CheckBox
		Me._chkParameters_6 = New System.Windows.Forms.CheckBox
		Me._chkParameters_4 = New System.Windows.Forms.CheckBox
		Me._chkParameters_3 = New System.Windows.Forms.CheckBox
		Me._chkParameters_2 = New System.Windows.Forms.CheckBox
		Me._chkParameters_1 = New System.Windows.Forms.CheckBox
		Me._chkParameters_0 = New System.Windows.Forms.CheckBox
		Me.Label23 = New System.Windows.Forms.Label
		Me._lblSelectedLayers_3 = New System.Windows.Forms.Label
		Me.Label18 = New System.Windows.Forms.Label
		Me.Label17 = New System.Windows.Forms.Label
		Me._lblFirst_0 = New System.Windows.Forms.Label
		Me._lblFirst_1 = New System.Windows.Forms.Label
		Me._lblFirst_5 = New System.Windows.Forms.Label
		Me._lblFirst_4 = New System.Windows.Forms.Label
		Me._lblFirst_3 = New System.Windows.Forms.Label
		Me._lblFirst_2 = New System.Windows.Forms.Label
		Me._lblFirst_6 = New System.Windows.Forms.Label
		Me._lblFirst_7 = New System.Windows.Forms.Label
		Me._lblFirst_8 = New System.Windows.Forms.Label
		Me._lblFirst_9 = New System.Windows.Forms.Label
		Me._lblFirst_10 = New System.Windows.Forms.Label
		Me._lblLast_0 = New System.Windows.Forms.Label
		Me._lblLast_1 = New System.Windows.Forms.Label
		Me._lblLast_2 = New System.Windows.Forms.Label
		Me._lblLast_3 = New System.Windows.Forms.Label
		Me._lblLast_4 = New System.Windows.Forms.Label
		Me._lblLast_5 = New System.Windows.Forms.Label
		Me._lblLast_6 = New System.Windows.Forms.Label
		Me._lblLast_7 = New System.Windows.Forms.Label
		Me._lblLast_8 = New System.Windows.Forms.Label
		Me._lblLast_9 = New System.Windows.Forms.Label
		Me._lblLast_10 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Check1 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.Check10 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.Check11 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.Check13 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.Check14 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.Check2 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.Check3 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.Check4 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.Check5 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.Check6 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.Check7 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.Check8 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.Check9 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.Text1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Text10 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Text2 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Text3 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Text4 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Text5 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Text6 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Text9 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.chkParameters = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.cmdSelectAllSolute = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.cmdSelectAllWater = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.grdHorizons = New AxMSFlexGridArray.AxMSFlexGridArray(Me.components)
		Me.lblFirst = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblLast = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblSelectedLayers = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lstLayers = New Microsoft.VisualBasic.Compatibility.VB6.ListBoxArray(Me.components)
		Me.lstOutputs = New Microsoft.VisualBasic.Compatibility.VB6.CheckedListBoxArray(Me.components)
		Me.SSTab1.SuspendLayout()
		Me._SSTab1_TabPage0.SuspendLayout()
		Me.Frame8.SuspendLayout()
		Me._SSTab1_TabPage1.SuspendLayout()
		Me.Frame2.SuspendLayout()
		Me.Frame3.SuspendLayout()
		Me.Frame4.SuspendLayout()
		Me.Frame5.SuspendLayout()
		Me.Frame6.SuspendLayout()
		Me.Frame1.SuspendLayout()
		Me._SSTab1_TabPage2.SuspendLayout()
		Me.Frame9.SuspendLayout()
		Me._SSTab1_TabPage3.SuspendLayout()
		Me.Frame7.SuspendLayout()
		Me._SSTab1_TabPage4.SuspendLayout()
		CType(Me.Check1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Check10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Check11, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Check13, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Check14, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Check2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Check3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Check4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Check5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Check6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Check7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Check8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Check9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkParameters, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmdSelectAllSolute, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmdSelectAllWater, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.grdHorizons, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblFirst, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblLast, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblSelectedLayers, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lstLayers, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lstOutputs, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'cmdCancel
		'
		Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
		Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.cmdCancel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCancel.Location = New System.Drawing.Point(528, 416)
		Me.cmdCancel.Name = "cmdCancel"
		Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdCancel.Size = New System.Drawing.Size(73, 25)
		Me.cmdCancel.TabIndex = 206
		Me.cmdCancel.Text = "Cancel"
		Me.cmdCancel.UseVisualStyleBackColor = False
		'
		'Command1
		'
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Location = New System.Drawing.Point(608, 416)
		Me.Command1.Name = "Command1"
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.Size = New System.Drawing.Size(78, 25)
		Me.Command1.TabIndex = 1
		Me.Command1.Text = "&OK"
		Me.Command1.UseVisualStyleBackColor = False
		'
		'SSTab1
		'
		Me.SSTab1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
		Me.SSTab1.Controls.Add(Me._SSTab1_TabPage0)
		Me.SSTab1.Controls.Add(Me._SSTab1_TabPage1)
		Me.SSTab1.Controls.Add(Me._SSTab1_TabPage2)
		Me.SSTab1.Controls.Add(Me._SSTab1_TabPage3)
		Me.SSTab1.Controls.Add(Me._SSTab1_TabPage4)
		Me.SSTab1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SSTab1.ItemSize = New System.Drawing.Size(42, 14)
		Me.SSTab1.Location = New System.Drawing.Point(0, 0)
		Me.SSTab1.Name = "SSTab1"
		Me.SSTab1.SelectedIndex = 3
		Me.SSTab1.Size = New System.Drawing.Size(689, 337)
		Me.SSTab1.TabIndex = 0
		'
		'_SSTab1_TabPage0
		'
		Me._SSTab1_TabPage0.Controls.Add(Me.txtHorizons1)
		Me._SSTab1_TabPage0.Controls.Add(Me._lstLayers_0)
		Me._SSTab1_TabPage0.Controls.Add(Me._lstOutputs_0)
		Me._SSTab1_TabPage0.Controls.Add(Me._Text4_3)
		Me._SSTab1_TabPage0.Controls.Add(Me._Text3_3)
		Me._SSTab1_TabPage0.Controls.Add(Me._Text4_2)
		Me._SSTab1_TabPage0.Controls.Add(Me._Text3_2)
		Me._SSTab1_TabPage0.Controls.Add(Me._Text4_1)
		Me._SSTab1_TabPage0.Controls.Add(Me._Text3_1)
		Me._SSTab1_TabPage0.Controls.Add(Me._Text2_8)
		Me._SSTab1_TabPage0.Controls.Add(Me._Text1_8)
		Me._SSTab1_TabPage0.Controls.Add(Me._Check1_8)
		Me._SSTab1_TabPage0.Controls.Add(Me._Text2_7)
		Me._SSTab1_TabPage0.Controls.Add(Me._Text2_6)
		Me._SSTab1_TabPage0.Controls.Add(Me._Text2_5)
		Me._SSTab1_TabPage0.Controls.Add(Me._Text2_4)
		Me._SSTab1_TabPage0.Controls.Add(Me._Text2_3)
		Me._SSTab1_TabPage0.Controls.Add(Me._Text2_2)
		Me._SSTab1_TabPage0.Controls.Add(Me._Text2_1)
		Me._SSTab1_TabPage0.Controls.Add(Me._Text2_0)
		Me._SSTab1_TabPage0.Controls.Add(Me._Text1_7)
		Me._SSTab1_TabPage0.Controls.Add(Me._Text1_6)
		Me._SSTab1_TabPage0.Controls.Add(Me._Text1_5)
		Me._SSTab1_TabPage0.Controls.Add(Me._Text1_4)
		Me._SSTab1_TabPage0.Controls.Add(Me._Text1_3)
		Me._SSTab1_TabPage0.Controls.Add(Me._Text1_2)
		Me._SSTab1_TabPage0.Controls.Add(Me._Text1_1)
		Me._SSTab1_TabPage0.Controls.Add(Me._Text1_0)
		Me._SSTab1_TabPage0.Controls.Add(Me._Check1_7)
		Me._SSTab1_TabPage0.Controls.Add(Me._Check1_6)
		Me._SSTab1_TabPage0.Controls.Add(Me._Check1_5)
		Me._SSTab1_TabPage0.Controls.Add(Me._Check1_4)
		Me._SSTab1_TabPage0.Controls.Add(Me._Check1_3)
		Me._SSTab1_TabPage0.Controls.Add(Me._Check1_2)
		Me._SSTab1_TabPage0.Controls.Add(Me._Check1_1)
		Me._SSTab1_TabPage0.Controls.Add(Me._Check1_0)
		Me._SSTab1_TabPage0.Controls.Add(Me.Frame8)
		Me._SSTab1_TabPage0.Controls.Add(Me.Label19)
		Me._SSTab1_TabPage0.Controls.Add(Me._lblSelectedLayers_0)
		Me._SSTab1_TabPage0.Controls.Add(Me.Label12)
		Me._SSTab1_TabPage0.Controls.Add(Me.Label10)
		Me._SSTab1_TabPage0.Controls.Add(Me.Label3)
		Me._SSTab1_TabPage0.Controls.Add(Me.Label2)
		Me._SSTab1_TabPage0.Location = New System.Drawing.Point(4, 18)
		Me._SSTab1_TabPage0.Name = "_SSTab1_TabPage0"
		Me._SSTab1_TabPage0.Size = New System.Drawing.Size(681, 315)
		Me._SSTab1_TabPage0.TabIndex = 0
		Me._SSTab1_TabPage0.Text = "Misc. (water) "
		'
		'txtHorizons1
		'
		Me.txtHorizons1.BackColor = System.Drawing.SystemColors.Window
		Me.txtHorizons1.Location = New System.Drawing.Point(256, 77)
		Me.txtHorizons1.Multiline = True
		Me.txtHorizons1.Name = "txtHorizons1"
		Me.txtHorizons1.ReadOnly = True
		Me.txtHorizons1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.txtHorizons1.Size = New System.Drawing.Size(182, 111)
		Me.txtHorizons1.TabIndex = 283
		'
		'_lstLayers_0
		'
		Me._lstLayers_0.BackColor = System.Drawing.SystemColors.Window
		Me._lstLayers_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lstLayers_0.Enabled = False
		Me._lstLayers_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lstLayers_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstLayers.SetIndex(Me._lstLayers_0, CType(0, Short))
		Me._lstLayers_0.ItemHeight = 14
		Me._lstLayers_0.Location = New System.Drawing.Point(150, 25)
		Me._lstLayers_0.Name = "_lstLayers_0"
		Me._lstLayers_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lstLayers_0.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
		Me._lstLayers_0.Size = New System.Drawing.Size(97, 270)
		Me._lstLayers_0.TabIndex = 215
		'
		'_lstOutputs_0
		'
		Me._lstOutputs_0.BackColor = System.Drawing.SystemColors.Window
		Me._lstOutputs_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lstOutputs_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lstOutputs_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstOutputs.SetIndex(Me._lstOutputs_0, CType(0, Short))
		Me._lstOutputs_0.Location = New System.Drawing.Point(6, 25)
		Me._lstOutputs_0.Name = "_lstOutputs_0"
		Me._lstOutputs_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lstOutputs_0.Size = New System.Drawing.Size(121, 274)
		Me._lstOutputs_0.TabIndex = 214
		'
		'_Text4_3
		'
		Me._Text4_3.AcceptsReturn = True
		Me._Text4_3.BackColor = System.Drawing.SystemColors.Window
		Me._Text4_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text4_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text4_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text4_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text4.SetIndex(Me._Text4_3, CType(3, Short))
		Me._Text4_3.Location = New System.Drawing.Point(536, 96)
		Me._Text4_3.MaxLength = 0
		Me._Text4_3.Name = "_Text4_3"
		Me._Text4_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text4_3.Size = New System.Drawing.Size(25, 20)
		Me._Text4_3.TabIndex = 151
		Me._Text4_3.Visible = False
		'
		'_Text3_3
		'
		Me._Text3_3.AcceptsReturn = True
		Me._Text3_3.BackColor = System.Drawing.SystemColors.Window
		Me._Text3_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text3_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text3_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text3_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text3.SetIndex(Me._Text3_3, CType(3, Short))
		Me._Text3_3.Location = New System.Drawing.Point(496, 96)
		Me._Text3_3.MaxLength = 0
		Me._Text3_3.Name = "_Text3_3"
		Me._Text3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text3_3.Size = New System.Drawing.Size(25, 20)
		Me._Text3_3.TabIndex = 150
		Me._Text3_3.Visible = False
		'
		'_Text4_2
		'
		Me._Text4_2.AcceptsReturn = True
		Me._Text4_2.BackColor = System.Drawing.SystemColors.Window
		Me._Text4_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text4_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text4_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text4_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text4.SetIndex(Me._Text4_2, CType(2, Short))
		Me._Text4_2.Location = New System.Drawing.Point(536, 80)
		Me._Text4_2.MaxLength = 0
		Me._Text4_2.Name = "_Text4_2"
		Me._Text4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text4_2.Size = New System.Drawing.Size(25, 20)
		Me._Text4_2.TabIndex = 149
		Me._Text4_2.Visible = False
		'
		'_Text3_2
		'
		Me._Text3_2.AcceptsReturn = True
		Me._Text3_2.BackColor = System.Drawing.SystemColors.Window
		Me._Text3_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text3_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text3_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text3_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text3.SetIndex(Me._Text3_2, CType(2, Short))
		Me._Text3_2.Location = New System.Drawing.Point(496, 80)
		Me._Text3_2.MaxLength = 0
		Me._Text3_2.Name = "_Text3_2"
		Me._Text3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text3_2.Size = New System.Drawing.Size(25, 20)
		Me._Text3_2.TabIndex = 148
		Me._Text3_2.Visible = False
		'
		'_Text4_1
		'
		Me._Text4_1.AcceptsReturn = True
		Me._Text4_1.BackColor = System.Drawing.SystemColors.Window
		Me._Text4_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text4_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text4_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text4_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text4.SetIndex(Me._Text4_1, CType(1, Short))
		Me._Text4_1.Location = New System.Drawing.Point(536, 64)
		Me._Text4_1.MaxLength = 0
		Me._Text4_1.Name = "_Text4_1"
		Me._Text4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text4_1.Size = New System.Drawing.Size(25, 20)
		Me._Text4_1.TabIndex = 147
		Me._Text4_1.Visible = False
		'
		'_Text3_1
		'
		Me._Text3_1.AcceptsReturn = True
		Me._Text3_1.BackColor = System.Drawing.SystemColors.Window
		Me._Text3_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text3_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text3_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text3_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text3.SetIndex(Me._Text3_1, CType(1, Short))
		Me._Text3_1.Location = New System.Drawing.Point(496, 64)
		Me._Text3_1.MaxLength = 0
		Me._Text3_1.Name = "_Text3_1"
		Me._Text3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text3_1.Size = New System.Drawing.Size(25, 20)
		Me._Text3_1.TabIndex = 146
		Me._Text3_1.Visible = False
		'
		'_Text2_8
		'
		Me._Text2_8.AcceptsReturn = True
		Me._Text2_8.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text2_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text2_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.SetIndex(Me._Text2_8, CType(8, Short))
		Me._Text2_8.Location = New System.Drawing.Point(152, 184)
		Me._Text2_8.MaxLength = 0
		Me._Text2_8.Name = "_Text2_8"
		Me._Text2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_8.Size = New System.Drawing.Size(25, 20)
		Me._Text2_8.TabIndex = 29
		Me._Text2_8.Visible = False
		'
		'_Text1_8
		'
		Me._Text1_8.AcceptsReturn = True
		Me._Text1_8.BackColor = System.Drawing.SystemColors.Window
		Me._Text1_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text1_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text1_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_8, CType(8, Short))
		Me._Text1_8.Location = New System.Drawing.Point(104, 184)
		Me._Text1_8.MaxLength = 0
		Me._Text1_8.Name = "_Text1_8"
		Me._Text1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_8.Size = New System.Drawing.Size(25, 20)
		Me._Text1_8.TabIndex = 28
		Me._Text1_8.Visible = False
		'
		'_Check1_8
		'
		Me._Check1_8.BackColor = System.Drawing.SystemColors.Control
		Me._Check1_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check1_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check1_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1.SetIndex(Me._Check1_8, CType(8, Short))
		Me._Check1_8.Location = New System.Drawing.Point(16, 184)
		Me._Check1_8.Name = "_Check1_8"
		Me._Check1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check1_8.Size = New System.Drawing.Size(81, 17)
		Me._Check1_8.TabIndex = 27
		Me._Check1_8.Text = "THETAM"
		Me._Check1_8.UseVisualStyleBackColor = False
		Me._Check1_8.Visible = False
		'
		'_Text2_7
		'
		Me._Text2_7.AcceptsReturn = True
		Me._Text2_7.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text2_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text2_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.SetIndex(Me._Text2_7, CType(7, Short))
		Me._Text2_7.Location = New System.Drawing.Point(152, 168)
		Me._Text2_7.MaxLength = 0
		Me._Text2_7.Name = "_Text2_7"
		Me._Text2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_7.Size = New System.Drawing.Size(25, 20)
		Me._Text2_7.TabIndex = 26
		Me._Text2_7.Visible = False
		'
		'_Text2_6
		'
		Me._Text2_6.AcceptsReturn = True
		Me._Text2_6.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text2_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text2_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.SetIndex(Me._Text2_6, CType(6, Short))
		Me._Text2_6.Location = New System.Drawing.Point(152, 152)
		Me._Text2_6.MaxLength = 0
		Me._Text2_6.Name = "_Text2_6"
		Me._Text2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_6.Size = New System.Drawing.Size(25, 20)
		Me._Text2_6.TabIndex = 25
		Me._Text2_6.Visible = False
		'
		'_Text2_5
		'
		Me._Text2_5.AcceptsReturn = True
		Me._Text2_5.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text2_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text2_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.SetIndex(Me._Text2_5, CType(5, Short))
		Me._Text2_5.Location = New System.Drawing.Point(152, 136)
		Me._Text2_5.MaxLength = 0
		Me._Text2_5.Name = "_Text2_5"
		Me._Text2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_5.Size = New System.Drawing.Size(25, 20)
		Me._Text2_5.TabIndex = 24
		Me._Text2_5.Visible = False
		'
		'_Text2_4
		'
		Me._Text2_4.AcceptsReturn = True
		Me._Text2_4.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text2_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text2_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.SetIndex(Me._Text2_4, CType(4, Short))
		Me._Text2_4.Location = New System.Drawing.Point(152, 120)
		Me._Text2_4.MaxLength = 0
		Me._Text2_4.Name = "_Text2_4"
		Me._Text2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_4.Size = New System.Drawing.Size(25, 20)
		Me._Text2_4.TabIndex = 23
		Me._Text2_4.Visible = False
		'
		'_Text2_3
		'
		Me._Text2_3.AcceptsReturn = True
		Me._Text2_3.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text2_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text2_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.SetIndex(Me._Text2_3, CType(3, Short))
		Me._Text2_3.Location = New System.Drawing.Point(152, 104)
		Me._Text2_3.MaxLength = 0
		Me._Text2_3.Name = "_Text2_3"
		Me._Text2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_3.Size = New System.Drawing.Size(25, 20)
		Me._Text2_3.TabIndex = 22
		Me._Text2_3.Visible = False
		'
		'_Text2_2
		'
		Me._Text2_2.AcceptsReturn = True
		Me._Text2_2.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text2_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text2_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.SetIndex(Me._Text2_2, CType(2, Short))
		Me._Text2_2.Location = New System.Drawing.Point(152, 88)
		Me._Text2_2.MaxLength = 0
		Me._Text2_2.Name = "_Text2_2"
		Me._Text2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_2.Size = New System.Drawing.Size(25, 20)
		Me._Text2_2.TabIndex = 21
		Me._Text2_2.Visible = False
		'
		'_Text2_1
		'
		Me._Text2_1.AcceptsReturn = True
		Me._Text2_1.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text2_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text2_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.SetIndex(Me._Text2_1, CType(1, Short))
		Me._Text2_1.Location = New System.Drawing.Point(152, 72)
		Me._Text2_1.MaxLength = 0
		Me._Text2_1.Name = "_Text2_1"
		Me._Text2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_1.Size = New System.Drawing.Size(25, 20)
		Me._Text2_1.TabIndex = 20
		Me._Text2_1.Visible = False
		'
		'_Text2_0
		'
		Me._Text2_0.AcceptsReturn = True
		Me._Text2_0.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text2_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text2_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.SetIndex(Me._Text2_0, CType(0, Short))
		Me._Text2_0.Location = New System.Drawing.Point(152, 56)
		Me._Text2_0.MaxLength = 0
		Me._Text2_0.Name = "_Text2_0"
		Me._Text2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_0.Size = New System.Drawing.Size(25, 20)
		Me._Text2_0.TabIndex = 19
		Me._Text2_0.Visible = False
		'
		'_Text1_7
		'
		Me._Text1_7.AcceptsReturn = True
		Me._Text1_7.BackColor = System.Drawing.SystemColors.Window
		Me._Text1_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text1_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text1_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_7, CType(7, Short))
		Me._Text1_7.Location = New System.Drawing.Point(104, 168)
		Me._Text1_7.MaxLength = 0
		Me._Text1_7.Name = "_Text1_7"
		Me._Text1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_7.Size = New System.Drawing.Size(25, 20)
		Me._Text1_7.TabIndex = 18
		Me._Text1_7.Visible = False
		'
		'_Text1_6
		'
		Me._Text1_6.AcceptsReturn = True
		Me._Text1_6.BackColor = System.Drawing.SystemColors.Window
		Me._Text1_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text1_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text1_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_6, CType(6, Short))
		Me._Text1_6.Location = New System.Drawing.Point(104, 152)
		Me._Text1_6.MaxLength = 0
		Me._Text1_6.Name = "_Text1_6"
		Me._Text1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_6.Size = New System.Drawing.Size(25, 20)
		Me._Text1_6.TabIndex = 17
		Me._Text1_6.Visible = False
		'
		'_Text1_5
		'
		Me._Text1_5.AcceptsReturn = True
		Me._Text1_5.BackColor = System.Drawing.SystemColors.Window
		Me._Text1_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text1_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text1_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_5, CType(5, Short))
		Me._Text1_5.Location = New System.Drawing.Point(104, 136)
		Me._Text1_5.MaxLength = 0
		Me._Text1_5.Name = "_Text1_5"
		Me._Text1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_5.Size = New System.Drawing.Size(25, 20)
		Me._Text1_5.TabIndex = 16
		Me._Text1_5.Visible = False
		'
		'_Text1_4
		'
		Me._Text1_4.AcceptsReturn = True
		Me._Text1_4.BackColor = System.Drawing.SystemColors.Window
		Me._Text1_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text1_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text1_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_4, CType(4, Short))
		Me._Text1_4.Location = New System.Drawing.Point(104, 120)
		Me._Text1_4.MaxLength = 0
		Me._Text1_4.Name = "_Text1_4"
		Me._Text1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_4.Size = New System.Drawing.Size(25, 20)
		Me._Text1_4.TabIndex = 15
		Me._Text1_4.Visible = False
		'
		'_Text1_3
		'
		Me._Text1_3.AcceptsReturn = True
		Me._Text1_3.BackColor = System.Drawing.SystemColors.Window
		Me._Text1_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text1_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text1_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_3, CType(3, Short))
		Me._Text1_3.Location = New System.Drawing.Point(104, 104)
		Me._Text1_3.MaxLength = 0
		Me._Text1_3.Name = "_Text1_3"
		Me._Text1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_3.Size = New System.Drawing.Size(25, 20)
		Me._Text1_3.TabIndex = 14
		Me._Text1_3.Visible = False
		'
		'_Text1_2
		'
		Me._Text1_2.AcceptsReturn = True
		Me._Text1_2.BackColor = System.Drawing.SystemColors.Window
		Me._Text1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text1_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text1_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_2, CType(2, Short))
		Me._Text1_2.Location = New System.Drawing.Point(104, 88)
		Me._Text1_2.MaxLength = 0
		Me._Text1_2.Name = "_Text1_2"
		Me._Text1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_2.Size = New System.Drawing.Size(25, 20)
		Me._Text1_2.TabIndex = 13
		Me._Text1_2.Visible = False
		'
		'_Text1_1
		'
		Me._Text1_1.AcceptsReturn = True
		Me._Text1_1.BackColor = System.Drawing.SystemColors.Window
		Me._Text1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text1_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text1_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_1, CType(1, Short))
		Me._Text1_1.Location = New System.Drawing.Point(104, 72)
		Me._Text1_1.MaxLength = 0
		Me._Text1_1.Name = "_Text1_1"
		Me._Text1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_1.Size = New System.Drawing.Size(25, 20)
		Me._Text1_1.TabIndex = 12
		Me._Text1_1.Visible = False
		'
		'_Text1_0
		'
		Me._Text1_0.AcceptsReturn = True
		Me._Text1_0.BackColor = System.Drawing.SystemColors.Window
		Me._Text1_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Text1_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text1_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_0, CType(0, Short))
		Me._Text1_0.Location = New System.Drawing.Point(104, 56)
		Me._Text1_0.MaxLength = 0
		Me._Text1_0.Name = "_Text1_0"
		Me._Text1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_0.Size = New System.Drawing.Size(25, 20)
		Me._Text1_0.TabIndex = 11
		Me._Text1_0.Visible = False
		'
		'_Check1_7
		'
		Me._Check1_7.BackColor = System.Drawing.SystemColors.Control
		Me._Check1_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check1_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check1_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1.SetIndex(Me._Check1_7, CType(7, Short))
		Me._Check1_7.Location = New System.Drawing.Point(16, 168)
		Me._Check1_7.Name = "_Check1_7"
		Me._Check1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check1_7.Size = New System.Drawing.Size(89, 17)
		Me._Check1_7.TabIndex = 10
		Me._Check1_7.Text = "WFLOWOUT"
		Me._Check1_7.UseVisualStyleBackColor = False
		Me._Check1_7.Visible = False
		'
		'_Check1_6
		'
		Me._Check1_6.BackColor = System.Drawing.SystemColors.Control
		Me._Check1_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check1_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check1_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1.SetIndex(Me._Check1_6, CType(6, Short))
		Me._Check1_6.Location = New System.Drawing.Point(16, 152)
		Me._Check1_6.Name = "_Check1_6"
		Me._Check1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check1_6.Size = New System.Drawing.Size(89, 17)
		Me._Check1_6.TabIndex = 9
		Me._Check1_6.Text = "THETAMA"
		Me._Check1_6.UseVisualStyleBackColor = False
		Me._Check1_6.Visible = False
		'
		'_Check1_5
		'
		Me._Check1_5.BackColor = System.Drawing.SystemColors.Control
		Me._Check1_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check1_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check1_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1.SetIndex(Me._Check1_5, CType(5, Short))
		Me._Check1_5.Location = New System.Drawing.Point(16, 136)
		Me._Check1_5.Name = "_Check1_5"
		Me._Check1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check1_5.Size = New System.Drawing.Size(89, 17)
		Me._Check1_5.TabIndex = 8
		Me._Check1_5.Text = "EXCHANGE"
		Me._Check1_5.UseVisualStyleBackColor = False
		Me._Check1_5.Visible = False
		'
		'_Check1_4
		'
		Me._Check1_4.BackColor = System.Drawing.SystemColors.Control
		Me._Check1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check1_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1.SetIndex(Me._Check1_4, CType(4, Short))
		Me._Check1_4.Location = New System.Drawing.Point(16, 120)
		Me._Check1_4.Name = "_Check1_4"
		Me._Check1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check1_4.Size = New System.Drawing.Size(81, 17)
		Me._Check1_4.TabIndex = 7
		Me._Check1_4.Text = "WOUT"
		Me._Check1_4.UseVisualStyleBackColor = False
		Me._Check1_4.Visible = False
		'
		'_Check1_3
		'
		Me._Check1_3.BackColor = System.Drawing.SystemColors.Control
		Me._Check1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check1_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1.SetIndex(Me._Check1_3, CType(3, Short))
		Me._Check1_3.Location = New System.Drawing.Point(16, 104)
		Me._Check1_3.Name = "_Check1_3"
		Me._Check1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check1_3.Size = New System.Drawing.Size(81, 17)
		Me._Check1_3.TabIndex = 6
		Me._Check1_3.Text = "CPSI"
		Me._Check1_3.UseVisualStyleBackColor = False
		InitializeComponentPart2()
		InitializeComponentPart3()
		InitializeComponentPart4()
		InitializeComponentPart5()
	End Sub
#End Region
End Class
