Option Strict Off
Option Explicit On
Imports System.IO

' One test a job of the Outputs dialog.
Public Class JobTests

	''' <summary>
	''' The example profile has 10 layers, so each layer list should show layers 1 to 10.
	''' </summary>
	Private ReadOnly Layers() As String = {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"}

	''' <summary>
	''' Main blocks in ShowDialog. A Windows Forms timer still ticks inside the dialog's message
	''' loop, so it reads the lists there and then presses Cancel, which lets Main return.
	''' </summary>
	<Fact>
	Sub Start_OpensTheDialogOnTheSetupFile()
		Dim frm As CfrmOutput = Nothing
		Dim lists As New List(Of String())
		Dim layerLists As New List(Of String())
		' Once the form is found, the tick waits for the first layer list to be filled, but for no
		' more than 20 s. After that it reads the lists anyway and lets the assertions fail.
		Dim deadline As Date = Now.AddSeconds(20)
		Dim timer As New Timer With {.Interval = 100}
		AddHandler timer.Tick, Sub()
								   ' Only the form shown with ShowDialog is modal, and that is the
								   ' one Main opened.
								   frm = Application.OpenForms.OfType(Of CfrmOutput).FirstOrDefault(Function(f) f.Modal)
								   If frm Is Nothing OrElse (frm.lstLayers(0).Items.Count = 0 And Now < deadline) Then Exit Sub
								   timer.Stop()
								   For i As Short = 0 To 3
									   lists.Add(Items(frm.lstOutputs(i)))
									   layerLists.Add(Items(frm.lstLayers(i)))
								   Next
								   ClickOn(frm.cmdCancel)
							   End Sub
		timer.Start()

		Dim sFile As String = SimWith()
		' Only a line reading exactly Ap is renamed. A1 then appearing in the horizon table shows
		' that the names come from the file.
		File.WriteAllText(sFile, File.ReadAllText(sFile).Replace(vbLf & "Ap" & vbLf, vbLf & "A1" & vbLf))
		MACROStart.Main(New String() {sFile})

		Assert.Equal({"THETA", "THETI", "THETT", "CPSI", "WOUT", "EXCHANGE", "THETAMA", "WFLOWOUT", "DRAINFLO", "DRAINMI", "ZUPTAKE"}, lists(0))
		Assert.Equal({"TEMP", "SOLMIC", "SOLMAC", "SFLOW", "SFLOWOUT", "CEXCH"}, lists(1))
		Assert.Equal({"PAM", "CAM", "PCAA", "ADMI", "ADMA", "PAMT", "CAMT", "SFDMI", "SFDMA", "SFSDMA", "SFSDMI", "SAMS"}, lists(2))
		Assert.Equal({"GAMMA", "Z", "XMPOR", "ZLAMB", "KSM", "KSATMIN", "ZN", "ASCALE", "TRAP_AIR", "TPORV", "TMPOR"}, lists(3))
		For Each layerList As String() In layerLists
			Assert.Equal(Layers, layerList)
		Next
		' The upper and lower layers follow from N_Layer: A1 has 4 layers (1 to 4) and Bt has the
		' next 6 (5 to 10).
		Dim table As String = "Horizon" & vbTab & "Upper" & vbTab & "Lower" & vbCrLf & "A1" & vbTab & "1" & vbTab & "4" & vbCrLf & "Bt" & vbTab & "5" & vbTab & "10" & vbCrLf
		For Each txt As TextBox In {frm.txtHorizons1, frm.txtHorizons2, frm.txtHorizons3, frm.txtHorizons4}
			Assert.Equal(table, txt.Text)
		Next
	End Sub

	<Fact>
	Sub SetUp_ShowsSavedSelectionsAndEnablesBySwitches()
		Dim frm As CfrmOutput = OpenDialog()

		Assert.Equal({"THETA"}, frm.lstOutputs(0).CheckedItems.Cast(Of String).ToArray())
		Assert.Equal({"SOLMIC"}, frm.lstOutputs(1).CheckedItems.Cast(Of String).ToArray())
		Assert.Empty(frm.lstOutputs(2).CheckedItems)
		' Each array is walked from LBound over Count indices, which assumes its indices run
		' without gaps.
		Dim ticked = From c In {frm.Check2, frm.Check4, frm.Check5, frm.Check6, frm.Check7, frm.Check8, frm.Check9, frm.Check11, frm.Check14}, i In Enumerable.Range(c.LBound, c.Count)
					 Where c(i).Checked Select c(i).Text
		Assert.Equal({"RAIN", "TFLOW", "ETA", "TSOUT"}, ticked.ToArray())
		' Crop, tile drains, solute and immobile water are on; irrigation and a perennial boundary off.
		Assert.True(frm.Check6(0).Enabled And frm.Check4(0).Enabled And frm.Check7(0).Enabled And frm.Check3(1).Enabled)
		Assert.True(frm.Check10(1).Enabled And frm.Check13(0).Enabled And frm.Check14(0).Enabled And frm.Check1(8).Enabled)
		Assert.False(frm.Check8(0).Enabled Or frm.Check9(0).Enabled)
		Assert.True(frm.SSTab1.TabPages(0).Enabled And frm.SSTab1.TabPages(4).Enabled)
		Assert.Equal(0, frm.SSTab1.SelectedIndex)
	End Sub

	<Fact>
	Sub LayeredOutput_TickSelectsAllLayersAndShowsTheirDepths()
		Dim frm As CfrmOutput = OpenDialog()

		' An output that is clicked but not ticked leaves its layer list disabled.
		ClickOutput(frm, 0, "THETI", False)
		Assert.False(frm.lstLayers(0).Enabled)
		ClickOutput(frm, 0, "THETI")

		Assert.True(frm.lstLayers(0).Enabled)
		Assert.Equal(10, frm.lstLayers(0).SelectedIndices.Count)
		' The range 0.00 to 80.00 cm is the sum of all ten layer thicknesses.
		Assert.Equal("Selected depths for THETI: 0.00-80.00cm", frm.lblSelectedLayers(0).Text)
		Assert.StartsWith("THETI: ", frm.Label1.Text)
	End Sub

	<Fact>
	Sub RangeBox_TickFillsAllLayersCutsTheLastAndUntickClears()
		Dim frm As CfrmOutput = OpenDialog()

		ClickOn(frm.Check1(0))
		Assert.Equal("1", frm.Text1(0).Text)
		Assert.Equal("10", frm.Text2(0).Text)
		' A last layer of 25 is beyond the 10 layers, so it is cut back to 10.
		frm.Text2(0).Text = "25"
		Assert.Equal(10, Val(frm.Text2(0).Text))
		ClickOn(frm.Check1(0))
		Assert.Equal("", frm.Text1(0).Text & frm.Text2(0).Text)

		' The form must be visible for ActiveControl to follow focus. Tab 4 holds the Check3
		' boxes.
		frm.Show()
		frm.SSTab1.SelectedIndex = 4
		ClickOn(frm.Check3(0))
		Assert.Equal({"1", "10"}, {frm.Text3(0).Text, frm.Text4(0).Text})
		' Enter (character 13) in the first-layer box moves focus to the last-layer box. _Text4_0
		' is the field behind Text4(0).
		Raise(frm.Text3(0), "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
		Assert.Same(frm._Text4_0, frm.ActiveControl)
		frm.Close()
	End Sub

	<Fact>
	Sub Help_HoverOrTickShowsTheDescriptionAndTheTabStripClearsIt()
		Dim frm As CfrmOutput = OpenDialog()

		' Hovering over a box shows its output's help. Moving over the tab strip or a frame clears
		' it.
		Raise(frm._Check5_0, "OnMouseMove", MouseAt(2, 2))
		Assert.Equal("CETA: Water balance, Evaporation and transpiration", frm.Label1.Text)
		Raise(frm.SSTab1, "OnMouseMove", MouseAt(2, 2))
		Assert.Equal("", frm.Label1.Text)
		ClickOn(frm.Check11(6))
		Assert.Equal("BOTFLOW: Solute balance: seepage", frm.Label1.Text)
		Raise(frm.Frame7, "OnMouseMove", MouseAt(2, 2))
		Assert.Equal("", frm.Label1.Text)
	End Sub

	<Fact>
	Sub SelectAll_TicksEnabledBoxesAndUnselectAllClearsThem()
		Dim frm As CfrmOutput = OpenDialog()

		' Select All ticks only enabled boxes. Irrigation and boundary are switched off in the
		' example, so their boxes stay clear.
		ClickOn(frm._cmdSelectAllWater_0)
		Assert.True(frm.Check5(0).Checked And frm.Check6(0).Checked And frm.Check7(3).Checked And frm.Check2(0).Checked)
		' Check2(1) and the disabled irrigation and boundary boxes are left as they were.
		Assert.False(frm.Check2(1).Checked Or frm.Check8(0).Checked Or frm.Check9(1).Checked)
		ClickOn(frm._cmdSelectAllSolute_0)
		Assert.True(frm.Check14(0).Checked And frm.Check14(23).Checked And frm.Check11(4).Checked)
		' Check11 is reached only from 4 on; disabled Check14 boxes are left.
		Assert.False(frm.Check11(3).Checked Or frm.Check14(27).Checked Or frm.Check11(8).Checked)

		ClickOn(frm._cmdSelectAllWater_1)
		ClickOn(frm._cmdSelectAllSolute_1)
		Assert.False(frm.Check5(0).Checked Or frm.Check4(0).Checked Or frm.Check14(0).Checked Or frm.Check11(4).Checked)
	End Sub

	<Fact>
	Sub BackAndMore_HideAndShowTheSoluteFrame()
		Dim frm As CfrmOutput = OpenDialog()
		frm.Show()
		frm.SSTab1.SelectedIndex = 3

		ClickOn(frm.Command3)
		Assert.False(frm.Frame7.Visible)
		ClickOn(frm.Command2)
		Assert.True(frm.Frame7.Visible)
		frm.Close()
	End Sub

	<Fact>
	Sub OK_SavesTheSelectionsAndHides()
		Dim frm As CfrmOutput = OpenDialog()
		frm.Show()
		ClickOutput(frm, 0, "THETI")
		' Layers picked after an output of another list was clicked are kept too.
		ClickOutput(frm, 1, "SOLMIC")
		PickLayers(frm, 1)
		ClickOn(frm.Check5(3))
		ClickOn(frm.Check1(2))

		ClickOn(frm.Command1)

		Assert.False(frm.Visible)
		' Index 1 picked by PickLayers is layer 2, stored in column 4 + 2 = 6, so the flags of
		' layers 1 to 3 read 0, 1, 0.
		Assert.Equal(1, CInt(LayOutputs(LayRow("THETI"), 3)))
		Assert.Equal({0, 1, 0}, {CInt(LayOutputs(LayRow("THETI"), 5)), CInt(LayOutputs(LayRow("THETI"), 6)), CInt(LayOutputs(LayRow("THETI"), 7))})
		' Check5(3) stands for TPRECIP, and Check1(2) stands for THETT with the full range 1 to
		' 10.
		Assert.Equal(1, Entry(outpt1, "TPRECIP").sl)
		Dim thett As OutputRecord = Entry(outpx2, "THETT")
		Assert.Equal({1S, 1S, 10S}, {thett.sl, thett.l1, thett.l2})
		Assert.Equal(0, Entry(outpt1, "TFLOWOUT").sl)
	End Sub

	<Fact>
	Sub OK_WithNothingSelectedSaysSoAndStays()
		ReadSimFile(ExampleFile)
		' Columns 3 and 5 onward are cleared in each row. Column 4 keeps its Enabled mark so the
		' outputs are still offered.
		For i As Integer = 1 To UBound(LayOutputs, 1)
			For j As Integer = 3 To UBound(LayOutputs, 2)
				If j <> 4 Then LayOutputs(i, j) = 0
			Next
		Next
		For Each outp As OutputRecord() In {outpx1, outpx2, outpt1, outpg1, outpg2, outpd1, outpd2}
			For i As Integer = 0 To UBound(outp)
				outp(i).sl = 0
			Next
		Next
		Dim frm As CfrmOutput = OpenLoaded()
		frm.Show()

		' The message box blocks in its own loop, and the helper's timer closes it there. The
		' dialog stays open because nothing was selected.
		Assert.True(ClosesMessageBox("Select output", Sub() ClickOn(frm.Command1)))
		Assert.True(frm.Visible)
		frm.Close()
	End Sub

	<Fact>
	Sub Cancel_HidesAndSavesNothing()
		Dim frm As CfrmOutput = OpenDialog()
		frm.Show()
		ClickOutput(frm, 0, "THETI")
		ClickOn(frm.Check5(3))

		ClickOn(frm.cmdCancel)

		Assert.False(frm.Visible)
		Assert.Equal(0, CInt(LayOutputs(LayRow("THETI"), 3)))
		Assert.Equal(0, Entry(outpt1, "TPRECIP").sl)
	End Sub

	<Fact>
	Sub SavedFile_ShowsTheSelectionsAtTheNextStart()
		Dim sFile As String = SimWith()
		Dim frm As CfrmOutput = OpenDialog(sFile)
		ClickOutput(frm, 0, "THETI")
		frm.lstLayers(0).ClearSelected()
		frm.lstLayers(0).SetSelected(1, True)
		frm.lstLayers(0).SetSelected(4, True)
		ClickOn(frm.Check5(3))
		ClickOn(frm.Check1(2))
		frm.Text2(2).Text = "6"
		' The round trip goes through the file: OK stores the picks in the globals, WriteSimFile
		' saves them, and a fresh read reopens the dialog on them.
		frm.Command1_Click(frm.Command1, EventArgs.Empty)
		WriteSimFile(sFile)

		frm = OpenDialog(sFile)

		Assert.Contains("THETI", frm.lstOutputs(0).CheckedItems.Cast(Of String))
		ClickOutput(frm, 0, "THETI")
		' Only the two layers picked by hand, at indices 1 and 4, come back, not all ten.
		Assert.Equal({1, 4}, frm.lstLayers(0).SelectedIndices.Cast(Of Integer).ToArray())
		Assert.True(frm.Check5(3).Checked And frm.Check1(2).Checked)
		Assert.Equal({"1", "6"}, {frm.Text1(2).Text, frm.Text2(2).Text})
	End Sub
End Class
