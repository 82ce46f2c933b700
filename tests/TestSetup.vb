Option Strict Off
Option Explicit On
Imports System.IO
Imports System.Reflection

' The dialog works on the program's shared state, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module TestSetup

	Public ReadOnly ExampleFile As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "example.sim")

	' The switches in the order of the setup file's first lines.
	Private ReadOnly SwitchNames() As String = {"sw_metabolite", "sw_crop", "sw_irrigate", "sw_boundary", "sw_tiledrain", "sw_solute", "sw_immobile", "sw_evaporate", "sw_kinetic", "sw_colloid", "sw_driving", "sw_management"}

	' Writes a copy of the example with switches changed ("sw_crop=1", ...) and returns its path.
	Function SimWith(ByVal ParamArray Changes() As String) As String
		Dim lines() As String = File.ReadAllLines(ExampleFile)
		For Each change As String In Changes
			lines(Array.IndexOf(SwitchNames, Split(change, "=")(0))) = Split(change, "=")(1)
		Next
		Dim sFile As String = Path.GetTempFileName()
		File.WriteAllLines(sFile, lines)
		Return sFile
	End Function

	' Reads a setup file as the start does and opens the dialog on it.
	Function OpenDialog(Optional ByVal sFile As String = Nothing) As CfrmOutput
		ReadSimFile(If(sFile, ExampleFile))
		Return OpenLoaded()
	End Function

	' Opens the dialog on the state as it stands, set up as on its first activation.
	Function OpenLoaded() As CfrmOutput
		Dim frm As New CfrmOutput(New CfrmMain)
		frm.frmOutput_Activated(frm, EventArgs.Empty)
		Return frm
	End Function

	' Raises a control's event as the user's action does, through its On... method.
	Sub Raise(ByVal ctl As Control, ByVal OnEvent As String, ByVal e As EventArgs)
		GetType(Control).GetMethod(OnEvent, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(ctl, New Object() {e})
	End Sub

	Sub ClickOn(ByVal ctl As Control)
		Raise(ctl, "OnClick", EventArgs.Empty)
	End Sub

	Function MouseAt(ByVal x As Integer, ByVal y As Integer) As MouseEventArgs
		Return New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)
	End Function

	' Clicks an output in a layered list (its help shows), and ticks or unticks it as a second click
	' does.
	Sub ClickOutput(ByVal frm As CfrmOutput, ByVal list As Short, ByVal name As String, Optional ByVal tick As Boolean = True)
		Dim lst As CheckedListBox = frm.lstOutputs(list)
		lst.SelectedIndex = lst.Items.IndexOf(name)
		lst.SetItemChecked(lst.SelectedIndex, tick)
		frm.lstOutputs_SelectedIndexChanged(lst, EventArgs.Empty)
	End Sub

	' Picks layers in the first layer list as the mouse does.
	Sub PickLayers(ByVal frm As CfrmOutput, ByVal ParamArray indices() As Integer)
		frm.lstLayers(0).ClearSelected()
		For Each i As Integer In indices
			frm.lstLayers(0).SetSelected(i, True)
		Next
		Raise(frm.lstLayers(0), "OnMouseUp", MouseAt(5, 5))
	End Sub

	Function Items(ByVal lst As ListBox) As String()
		Return lst.Items.Cast(Of Object).Select(Function(o) CStr(o)).ToArray()
	End Function

	' The row of a layered output in LayOutputs.
	Function LayRow(ByVal name As String) As Integer
		For i As Integer = 1 To UBound(LayOutputs, 1)
			If LayOutputs(i, 1) = name Then Return i
		Next
		Throw New ArgumentException(name)
	End Function

	Function Entry(ByVal outp() As OutputRecord, ByVal name As String) As OutputRecord
		Return outp.First(Function(o) o.var = name)
	End Function

	' Runs act while a timer closes the message box titled title; returns whether it showed.
	Function ClosesMessageBox(ByVal title As String, ByVal act As Action) As Boolean
		Dim shown As Boolean = False
		Dim timer As New Timer With {.Interval = 200}
		AddHandler timer.Tick, Sub()
								   For Each f As Form In Application.OpenForms
									   If f.Text = title Then shown = True : f.Close() : Exit For
								   Next
							   End Sub
		timer.Start()
		act()
		timer.Stop()
		Return shown
	End Function
End Module
