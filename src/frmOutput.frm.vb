' Saves the choices made on an output-selection form into shared arrays. SaveOutputs is the entry
' point: it clears m_bSelection, copies the layered grid TmpOutputs into LayOutputs, then copies
' each checkbox group's state into its matching output array. Checkboxes are matched to array
' entries by comparing the checkbox caption with the entry's var. m_bSelection ends up True when
' any layered cell is "1", or when any checked and enabled box sets it in one of the groups that
' do so.
Option Strict Off
Option Explicit On
Partial Friend Class CfrmOutput
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	''' <summary>
	''' Keeps the main form reference in frmMain. IsInitializing is True only while
	''' InitializeComponent runs, so other code can tell that setup is in progress.
	''' </summary>
	Public Sub New(ByRef frm As CfrmMain)
		MyBase.New()
		'This call is required by the Windows Form Designer.
		IsInitializing = True
		InitializeComponent()
		IsInitializing = False
		'Add any initialization after the InitializeComponent() call
		frmMain = frm
	End Sub
#End Region

	Private Sub SaveLayeredOutputs()
		Dim i As Short
		Dim j As Short
		' ReDim without Preserve gives LayOutputs the same upper bounds as TmpOutputs and clears
		' it. The copy loops below start at 1, so row 0 and column 0 keep their default values.
		ReDim LayOutputs(UBound(TmpOutputs, 1), UBound(TmpOutputs, 2))
		' Selects the first entry of each non-empty list from index 1 upward. Lists with no items
		' are left unselected.
		For i = 1 To lstOutputs.Count() - 1
			If lstOutputs.Item(i).Items.Count > 0 Then lstOutputs.Item(i).SelectedIndex = 0
		Next i
		For i = 1 To UBound(TmpOutputs, 1)
			For j = 1 To UBound(TmpOutputs, 2)
				LayOutputs(i, j) = TmpOutputs(i, j)
				' CStr makes a cell holding the number 1 and a cell holding the text "1" both
				' count as a selection.
				If CStr(LayOutputs(i, j)) = "1" Then m_bSelection = True
			Next j
		Next i
	End Sub
	Private Sub SaveSingleOutputs()
		Dim i As Integer
		Dim iOutput As Integer
		For i = 0 To Check1.Count - 1
			For iOutput = 0 To 13
				' A checkbox whose caption matches no var changes nothing. If several entries
				' share that var, every one of them is updated.
				If Check1(i).Text = outpx2(iOutput).var Then
					If Check1(i).CheckState = CheckState.Checked Then
						' Checked rows store the two range texts. Unchecked rows reset both limits
						' and sl to 0, and enabled is copied whether or not the box is checked.
						outpx2(iOutput).l1 = Text1(i).Text
						outpx2(iOutput).l2 = Text2(i).Text
						outpx2(iOutput).sl = 1
					Else
						outpx2(iOutput).l1 = 0
						outpx2(iOutput).l2 = 0
						outpx2(iOutput).sl = 0
					End If
					outpx2(iOutput).enabled = Check1(i).Enabled
				End If
			Next iOutput
		Next i
		' Check3 also writes to outpx2 and runs after Check1. For a var that both groups match,
		' Check3's state is the one kept.
		For i = 0 To Check3.Count - 1
			For iOutput = 0 To 13
				If Check3(i).Text = outpx2(iOutput).var Then
					If Check3(i).CheckState = CheckState.Checked Then
						outpx2(iOutput).sl = 1
						outpx2(iOutput).l1 = Text3(i).Text
						outpx2(iOutput).l2 = Text4(i).Text
					Else
						outpx2(iOutput).sl = 0
						outpx2(iOutput).l1 = 0
						outpx2(iOutput).l2 = 0
					End If
					outpx2(iOutput).enabled = Check3(i).Enabled
				End If
			Next iOutput
		Next i
		For i = 0 To Check2.Count - 1
			For iOutput = 0 To 7
				If Check2(i).Text = outpx1(iOutput).var Then
					If Check2(i).CheckState = CheckState.Checked Then
						outpx1(iOutput).sl = 1
						' Only a box that is both checked and enabled raises m_bSelection. The
						' range groups that write l1/l2 never set it.
						If Check2(i).Enabled Then m_bSelection = True
					Else
						outpx1(iOutput).sl = 0
					End If
					outpx1(iOutput).enabled = Check2(i).Enabled
				End If
			Next iOutput
		Next i
		For i = 0 To Check4.Count - 1
			For iOutput = 0 To 7
				If Check4(i).Text = outpx1(iOutput).var Then
					If Check4(i).CheckState = CheckState.Checked Then
						outpx1(iOutput).sl = 1
						If Check4(i).Enabled Then m_bSelection = True
					Else
						outpx1(iOutput).sl = 0
					End If
					outpx1(iOutput).enabled = Check4(i).Enabled
				End If
			Next iOutput
		Next i
		For i = 0 To Check6.Count - 1
			For iOutput = 0 To 33
				If Check6(i).Text = outpt1(iOutput).var Then
					If Check6(i).CheckState = CheckState.Checked Then
						outpt1(iOutput).sl = 1
						If Check6(i).Enabled Then m_bSelection = True
					Else
						outpt1(iOutput).sl = 0
					End If
					outpt1(iOutput).enabled = Check6(i).Enabled
				End If
			Next iOutput
		Next i
		For i = 0 To Check5.Count - 1
			For iOutput = 0 To 33
				If Check5(i).Text = outpt1(iOutput).var Then
					If Check5(i).CheckState = CheckState.Checked Then
						outpt1(iOutput).sl = 1
						If Check5(i).Enabled Then m_bSelection = True
					Else
						outpt1(iOutput).sl = 0
					End If
					outpt1(iOutput).enabled = Check5(i).Enabled
				End If
			Next iOutput
		Next i
		For i = 0 To Check8.Count - 1
			For iOutput = 0 To 33
				If Check8(i).Text = outpt1(iOutput).var Then
					If Check8(i).CheckState = CheckState.Checked Then
						outpt1(iOutput).sl = 1
						If Check8(i).Enabled Then m_bSelection = True
					Else
						outpt1(iOutput).sl = 0
					End If
					outpt1(iOutput).enabled = Check8(i).Enabled
				End If
				' Check9 is read with Check8's index, so it needs at least Check8.Count elements.
				' Any Check9 entries beyond that count are never read.
				If Check9(i).Text = outpt1(iOutput).var Then
					If Check9(i).CheckState = CheckState.Checked Then
						outpt1(iOutput).sl = 1
						If Check9(i).Enabled Then m_bSelection = True
					Else
						outpt1(iOutput).sl = 0
					End If
					outpt1(iOutput).enabled = Check9(i).Enabled
				End If
			Next iOutput
		Next i
		For i = 0 To Check7.Count - 1
			For iOutput = 0 To 33
				If Check7(i).Text = outpt1(iOutput).var Then
					If Check7(i).CheckState = CheckState.Checked Then
						outpt1(iOutput).sl = 1
						If Check7(i).Enabled Then m_bSelection = True
					Else
						outpt1(iOutput).sl = 0
					End If
					outpt1(iOutput).enabled = Check7(i).Enabled
				End If
			Next iOutput
		Next i
		For i = 0 To Check10.Count - 1
			For iOutput = 0 To 20
				If Check10(i).Text = outpg2(iOutput).var Then
					If Check10(i).CheckState = CheckState.Checked Then
						outpg2(iOutput).sl = 1
						outpg2(iOutput).l1 = Text5(i).Text
						outpg2(iOutput).l2 = Text6(i).Text
					Else
						outpg2(iOutput).sl = 0
						outpg2(iOutput).l1 = 0
						outpg2(iOutput).l2 = 0
					End If
					outpg2(iOutput).enabled = Check10(i).Enabled
				End If
			Next iOutput
		Next i
		' This group takes its limits from the lblFirst and lblLast label captions, not from
		' editable text boxes.
		For i = 0 To chkParameters.Count - 1
			For iOutput = 0 To 20
				If chkParameters(i).Text = outpg2(iOutput).var Then
					If chkParameters(i).CheckState = CheckState.Checked Then
						outpg2(iOutput).sl = 1
						outpg2(iOutput).l1 = lblFirst(i).Text
						outpg2(iOutput).l2 = lblLast(i).Text
					Else
						outpg2(iOutput).sl = 0
						outpg2(iOutput).l1 = 0
						outpg2(iOutput).l2 = 0
					End If
					outpg2(iOutput).enabled = chkParameters(i).Enabled
				End If
			Next iOutput
		Next i
		For i = 0 To Check11.Count - 1
			For iOutput = 0 To 9
				If Check11(i).Text = outpg1(iOutput).var Then
					If Check11(i).CheckState = CheckState.Checked Then
						outpg1(iOutput).sl = 1
						If Check11(i).Enabled Then m_bSelection = True
					Else
						outpg1(iOutput).sl = 0
					End If
					outpg1(iOutput).enabled = Check11(i).Enabled
				End If
			Next iOutput
		Next i
		For i = 0 To Check14.Count - 1
			' outpd1 entries 0 to 32 are searched. A caption that matches none of them leaves
			' outpd1 unchanged.
			For iOutput = 0 To 32
				If Check14(i).Text = outpd1(iOutput).var Then
					If Check14(i).CheckState = CheckState.Checked Then
						outpd1(iOutput).sl = 1
						If Check14(i).Enabled Then m_bSelection = True
					Else
						outpd1(iOutput).sl = 0
					End If
					outpd1(iOutput).enabled = Check14(i).Enabled
				End If
			Next iOutput
		Next i
		For i = 0 To Check13.Count - 1
			For iOutput = 0 To 21
				If Check13(i).Text = outpd2(iOutput).var Then
					If Check13(i).CheckState = CheckState.Checked Then
						outpd2(iOutput).sl = 1
						outpd2(iOutput).l1 = Text9(i).Text
						outpd2(iOutput).l2 = Text10(i).Text
					Else
						outpd2(iOutput).sl = 0
						outpd2(iOutput).l1 = 0
						outpd2(iOutput).l2 = 0
					End If
					outpd2(iOutput).enabled = Check13(i).Enabled
				End If
			Next iOutput
		Next i
	End Sub
	Public Sub SaveOutputs()

		' The flag is cleared first because both helpers can only set it to True. This way it
		' reflects only the current save.
		m_bSelection = False
		Call SaveLayeredOutputs()
		Call SaveSingleOutputs()

	End Sub
End Class
