' Manages the output-selection form, where each output list at an index is paired with a layer
' list of the same index. The depth layers picked for a variable are kept in TmpOutputs: column 1
' holds the variable's name, column 3 its selection state, and column 5 onward one flag per layer.
' When the chosen output changes, the previous list's picks are saved first; the new variable's
' flags are then loaded into its layer list and summarised as depth ranges in cm. Several text
' boxes cap their value at Nlayer, and pressing Enter moves focus to a paired box.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class CfrmOutput
	Inherits System.Windows.Forms.Form
	
#Region "Windows Form Designer generated code "
#End Region 
	
	Private Sub Frame7_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Frame7.MouseMove
		' Len returns a nonzero number whenever there is text, and a nonzero number counts as
		' True, so the label is written only when it is not already empty.
		If Len(Label1.Text) Then Label1.Text = ""
	End Sub
	
	Private Sub lstLayers_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles lstLayers.MouseUp
		Dim Index As Short = lstLayers.GetIndex(eventSender)
		
		Call SetSelectedLayers(Index)
		Call SetSelectedLayersText(Index)
	End Sub
	
	''' <summary>
	''' Consecutive selected layers are grouped into runs. Example with Nlayer=5 and layers 1, 2 and
	''' 4 selected: at i=1 start=1, at i=2 last=2, at i=3 the run closes and layers 1-2 are written;
	''' at i=4 start=4, at i=5 last is still 0, so last takes start's value and layer 4 is written
	''' alone.
	''' </summary>
	Private Sub SetSelectedLayersText(ByRef index As Short)
		Dim startflag As Boolean
		Dim start, i, last As Short
		Dim msg As String
		
		msg = "Selected depths for " & lstOutputs(index).Text & ": "
		With lstLayers.Item(index)
			For i = 1 To .Items.Count
				If .GetSelected(i - 1) Then
					If start = 0 Then
						start = i
					Else
						last = i
					End If
				End If
				' And binds tighter than Or, so a run is closed at the first unselected item after
				' it, or whenever start or last equals Nlayer.
				If Not .GetSelected(i - 1) And start <> 0 Or start = Nlayer Or last = Nlayer Then
					If last = 0 Then last = start
					If startflag Then msg = msg & ", "
					msg = msg & VB6.Format(GetDepthUpper(start), "##0.00") & "-" & VB6.Format(GetDepthLower(last), "##0.00") & "cm"
					startflag = True
					start = 0
					last = 0
				End If
			Next i
		End With
		
		lblSelectedLayers.Item(index).Text = msg
	End Sub
	
	''' <summary>
	''' Adds Z for every layer above index to get the top depth. For example, with Z = 2, 3, 5,
	''' layer 3's top is 5 and its bottom (GetDepthLower) is 10. The String result is converted back
	''' to a number at each addition.
	''' </summary>
	Private Function GetDepthUpper(ByRef index As Short) As String
		Dim i As Short
		
		GetDepthUpper = 0
		
		For i = 1 To index - 1
			GetDepthUpper = GetDepthUpper + Z(i)
		Next i
	End Function
	
	Private Function GetDepthLower(ByRef index As Short) As String
		Dim i As Short
		
		GetDepthLower = 0
		
		For i = 1 To index
			GetDepthLower = GetDepthLower + Z(i)
		Next i
	End Function
	
	Public Sub lstOutputs_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstOutputs.SelectedIndexChanged
		If Not IsInitializing And Not IsStartingUp Then
			' The old list's picks are saved before CurIndex moves on. If this ran after the
			' update, the previous variable's selection would be lost.
			Call SetSelectedLayers(CurIndex)
			CurIndex = lstOutputs.GetIndex(eventSender)
			CurVar(CurIndex) = lstOutputs.Item(CurIndex).Text
			Call HELP_Output(lstOutputs.Item(CurIndex).Text, Label1)
			Call ShowSelectedLayers(CurIndex)
		End If
	End Sub
	
	Private Sub ShowSelectedLayers(ByVal index As Integer)
		Dim i As Integer
		Dim flag As Boolean = False
		Dim variableIndex As Integer
		With lstOutputs.Item(index)
			If .Items.Count = 0 Then Exit Sub
			' A checked output enables its layer list and restores the stored flags. An unchecked
			' output disables the list and clears its flags.
			If .GetItemChecked(.SelectedIndex) Then
				lstLayers.Item(CurIndex).Enabled = True
				variableIndex = FindIndex(.Text)
				TmpOutputs(variableIndex, 3) = OutputState.Selected
				
				'TmpOutputs depth-state
				For i = 1 To Nlayer
					If TmpOutputs(variableIndex, i + 4) = 1 Then
						lstLayers.Item(index).SetSelected(i - 1, True)
						flag = True
					Else
						lstLayers.Item(index).SetSelected(i - 1, False)
					End If
				Next
				
				' If no flag was stored, every layer is selected by default.
				If Not flag Then
					For i = 1 To Nlayer
						lstLayers.Item(index).SelectedIndex = i - 1
						lstLayers.Item(index).SetSelected(lstLayers.Item(index).SelectedIndex, True)
					Next
				End If
				
				Call SetSelectedLayersText(index)
			Else
				lstLayers.Item(CurIndex).Enabled = False
				Call ClearSelection(.Text, index)
			End If
		End With
	End Sub
	
	Private Sub SetSelectedLayers(ByRef index As Short)
		Dim i, variableIndex As Short
		
		' If nothing has been chosen yet for this list, there is no variable whose flags could be
		' saved.
		If CurVar(index) = "" Then Exit Sub
		
		variableIndex = FindIndex(CurVar(index))
		
		' All flag columns are reset first, so flags left beyond the current layer count do not
		' survive.
		For i = 5 To UBound(TmpOutputs, 2)
			TmpOutputs(variableIndex, i) = 0
		Next i
		
		For i = 1 To CInt(Label8.Text)
			If lstLayers.Item(index).GetSelected(i - 1) Then
				TmpOutputs(variableIndex, i + 4) = 1
			Else
				TmpOutputs(variableIndex, i + 4) = 0
			End If
		Next i
	End Sub
	
	Private Sub ClearSelection(ByRef variableName As String, ByRef index As Object)
		Dim i, variableIndex As Short
		variableIndex = FindIndex(variableName)
		
		TmpOutputs(variableIndex, 3) = 0
		For i = 1 To CInt(Label8.Text)
			TmpOutputs(variableIndex, i + 4) = 0
			lstLayers.Item(index).SetSelected(i - 1, False)
		Next i
		lblSelectedLayers.Item(index).Text = ""
	End Sub
	
	Private Function FindIndex(ByRef variableName As String) As Short
		Dim i As Short
		' This is a linear search by name in column 1. If no name matches, the loop ends with the
		' last row's index.
		For i = 1 To UBound(LayOutputs, 1) Step 1
			FindIndex = i
			If TmpOutputs(i, 1) = variableName Then Exit For
		Next i
	End Function
	
	Private Sub SSTab1_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles SSTab1.MouseMove
		If Label1.Text <> "" Then Label1.Text = ""
	End Sub
	
	Private Sub Text1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text1.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim index As Short = Text1.GetIndex(eventSender)
		' Enter (13) sends focus to the matching Text2 box, but only when that box is visible.
		' Setting KeyAscii to 0 marks the key as handled.
		If KeyAscii = 13 And Text2(index).Visible Then Call Text2.Item(index).Focus()
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
	
	Private Sub Text10_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text10.TextChanged
		Dim index As Short = Text10.GetIndex(eventSender)
		' Val returns 0 for text that is not a number, so such text is left as it is. Str puts a
		' leading space before positive values.
		If Val(Text10(index).Text) > Nlayer Then Text10(index).Text = Str(Nlayer)
	End Sub
	
	Private Sub Text2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text2.TextChanged
		Dim index As Short = Text2.GetIndex(eventSender)
		If Val(Text2(index).Text) > Nlayer Then Text2(index).Text = Str(Nlayer)
	End Sub
	
	Private Sub Text3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text3.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim index As Short = Text3.GetIndex(eventSender)
		If KeyAscii = 13 And Text4(index).Visible Then Call Text4.Item(index).Focus()
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
	
	Private Sub Text4_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text4.TextChanged
		Dim index As Short = Text4.GetIndex(eventSender)
		If Val(Text4(index).Text) > Nlayer Then Text4(index).Text = Str(Nlayer)
	End Sub
	
	Private Sub Text5_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text5.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim index As Short = Text5.GetIndex(eventSender)
		If KeyAscii = 13 And Text6(index).Visible Then Call Text6.Item(index).Focus()
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
	
	Private Sub Text6_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text6.TextChanged
		Dim index As Short = Text6.GetIndex(eventSender)
		If Val(Text6(index).Text) > Nlayer Then Text6(index).Text = Str(Nlayer)
	End Sub
	
	Private Sub txtValue_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtValue.TextChanged
		lbl.Text = txtValue.Text
	End Sub
	
	Private Sub _lstOutputs_0_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _lstOutputs_0.SelectedIndexChanged
		
	End Sub
End Class
