' Declares the Windows Forms dialog CfrmOutput: its buttons, check boxes, text boxes, list boxes,
' labels, a group box and a tab page, plus a few private fields for form state. No methods or
' event handlers appear here, so these declarations define only what the form holds, not how it
' behaves. Option Strict Off permits late binding and implicit narrowing conversions, which the
' Object-typed field below depends on. Option Explicit On still requires every variable to be
' declared.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class CfrmOutput
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' The container field is typed as the IContainer interface, so any component collection
	''' implementing it can be assigned.
	''' </summary>
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' WithEvents lets Handles clauses bind to this control's events. Assigning a different Button
	''' to the field moves those handlers from the old instance to the new one.
	''' </summary>
	Friend WithEvents cmdCancel As System.Windows.Forms.Button
	Friend WithEvents Command1 As System.Windows.Forms.Button
	''' <summary>
	''' The numeric suffixes are only part of each field name. These remain independent fields, not
	''' elements of an array, so code cannot loop over them by index.
	''' </summary>
	Friend WithEvents _Check2_1 As System.Windows.Forms.CheckBox
	Friend WithEvents _lstLayers_0 As System.Windows.Forms.ListBox
	''' <summary>
	''' Unlike the plain ListBox above, a CheckedListBox keeps a check state for each item that is
	''' separate from its selection. Reading SelectedItems and CheckedItems can therefore give
	''' different results.
	''' </summary>
	Friend WithEvents _lstOutputs_0 As System.Windows.Forms.CheckedListBox
	Friend WithEvents _Text4_3 As System.Windows.Forms.TextBox
	Friend WithEvents _Text3_3 As System.Windows.Forms.TextBox
	Friend WithEvents _Text4_2 As System.Windows.Forms.TextBox
	Friend WithEvents _Text3_2 As System.Windows.Forms.TextBox
	Friend WithEvents _Text4_1 As System.Windows.Forms.TextBox
	Friend WithEvents _Text3_1 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_8 As System.Windows.Forms.TextBox
	Friend WithEvents _Text1_8 As System.Windows.Forms.TextBox
	Friend WithEvents _Check1_8 As System.Windows.Forms.CheckBox
	Friend WithEvents _Text2_7 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_6 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_5 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_4 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_3 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_2 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_1 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_0 As System.Windows.Forms.TextBox
	Friend WithEvents _Text1_7 As System.Windows.Forms.TextBox
	Friend WithEvents _Text1_6 As System.Windows.Forms.TextBox
	Friend WithEvents _Text1_5 As System.Windows.Forms.TextBox
	Friend WithEvents _Text1_4 As System.Windows.Forms.TextBox
	Friend WithEvents _Text1_3 As System.Windows.Forms.TextBox
	Friend WithEvents _Text1_2 As System.Windows.Forms.TextBox
	Friend WithEvents _Text1_1 As System.Windows.Forms.TextBox
	Friend WithEvents _Text1_0 As System.Windows.Forms.TextBox
	Friend WithEvents _Check1_7 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check1_6 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check1_5 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check1_4 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check1_3 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check1_2 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check1_1 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check1_0 As System.Windows.Forms.CheckBox
	''' <summary>
	''' The GroupBox and TabPage are containers, so controls placed inside them are positioned
	''' relative to the container, not the form.
	''' </summary>
	Friend WithEvents Frame8 As System.Windows.Forms.GroupBox
	Friend WithEvents Label19 As System.Windows.Forms.Label
	Friend WithEvents _lblSelectedLayers_0 As System.Windows.Forms.Label
	Friend WithEvents Label12 As System.Windows.Forms.Label
	Friend WithEvents Label10 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents _SSTab1_TabPage0 As System.Windows.Forms.TabPage
	Friend WithEvents _Check6_6 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check6_5 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check6_4 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check6_3 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check6_2 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check6_0 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check5_16 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check5_15 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check5_14 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check5_13 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check5_12 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check5_2 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check5_1 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check5_0 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check2_0 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check3_1 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check3_2 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check3_3 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check2_2 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check2_3 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check2_4 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check4_0 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check4_1 As System.Windows.Forms.CheckBox
	Friend WithEvents _cmdSelectAllWater_1 As System.Windows.Forms.Button
	Friend WithEvents _cmdSelectAllWater_0 As System.Windows.Forms.Button
	Friend WithEvents _Check7_3 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check7_2 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check7_1 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check7_0 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check9_1 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check9_0 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check8_1 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check8_0 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check6_1 As System.Windows.Forms.CheckBox
	''' <summary>
	''' The four horizon text boxes have no suffix pattern and are named individually, unlike the
	''' numbered groups above.
	''' </summary>
	Friend WithEvents txtHorizons1 As System.Windows.Forms.TextBox
	Friend WithEvents txtHorizons2 As System.Windows.Forms.TextBox
	Friend WithEvents txtHorizons3 As System.Windows.Forms.TextBox
	Friend WithEvents txtHorizons4 As System.Windows.Forms.TextBox
	''' <summary>
	''' A Dim at class level declares a Private field, visible only inside CfrmOutput.
	''' </summary>
	Dim lbl As Label
	''' <summary>
	''' These Boolean flags start as False until code sets them, so a False value cannot show
	''' whether the flag was ever assigned.
	''' </summary>
	Dim IsInitializing As Boolean
	Dim IsEditing As Boolean
	Dim IsStartingUp As Boolean
	Dim m_bSelection As Boolean
	''' <summary>
	''' Typed as Object with Option Strict Off, any member access on this field is resolved at run
	''' time. A misspelled member or wrong type raises an exception then instead of failing to
	''' compile.
	''' </summary>
	Dim TmpOutputs As Object
	''' <summary>
	''' Declared without bounds, this array is Nothing until it is assigned or ReDim'd. Calling
	''' UBound or Length on it before then throws.
	''' </summary>
	Dim CurVar() As String
	''' <summary>
	''' Starts at 0, which is also the first valid array index, so the default cannot be told apart
	''' from a deliberate choice of the first element.
	''' </summary>
	Dim CurIndex As Integer
	''' <summary>
	''' Holds a CfrmMain reference that is Nothing until assigned. Any member access before
	''' assignment throws NullReferenceException.
	''' </summary>
	Dim frmMain As CfrmMain

End Class
