Option Strict Off
Option Explicit On

' The rules the jobs rest on: the switch rules of SetUp, the depth text, the Parameters tab's
' layer labels, and OK with an empty layered list.
Public Class RuleTests

	<Fact>
	Sub SetUp_MetaboliteModeLeavesOnlyMiscOther()
		Dim frm As CfrmOutput = OpenDialog(SimWith("sw_metabolite=1"))

		' With sw_metabolite = 1 only tab 2 stays enabled, and it becomes the selected tab.
		Assert.Equal({False, False, True, False}, {0, 1, 2, 3}.Select(Function(t) frm.SSTab1.TabPages(t).Enabled).ToArray())
		Assert.Equal(2, frm.SSTab1.SelectedIndex)
		' With an annual solute the metabolite outputs are offered.
		Assert.Equal({"TEMP", "SOLMIC", "SOLMAC", "SFLOW", "SFLOWOUT", "CEXCH", "DEGMIC", "DEGMAC"}, Items(frm.lstOutputs(1)))
		Assert.True(frm.Check10(7).Enabled And frm.Check10(8).Enabled)
	End Sub

	<Fact>
	Sub SetUp_WithoutTileDrainsDropsTheDrainOutputs()
		Dim frm As CfrmOutput = OpenDialog(SimWith("sw_tiledrain=0"))

		' Compared with the example's list, DRAINFLO and DRAINMI are gone.
		Assert.Equal({"THETA", "THETI", "THETT", "CPSI", "WOUT", "EXCHANGE", "THETAMA", "WFLOWOUT", "ZUPTAKE"}, Items(frm.lstOutputs(0)))
		Assert.DoesNotContain("SFDMI", Items(frm.lstOutputs(2)))
		Assert.False(frm.Check7(0).Enabled Or frm.Check3(1).Enabled Or frm.Check11(7).Enabled Or frm.Check14(7).Enabled)
	End Sub

	<Fact>
	Sub SetUp_WithoutCropDropsTheCropOutputs()
		' A crop value of 1 is BareSoil in the Switch enum.
		Dim frm As CfrmOutput = OpenDialog(SimWith("sw_crop=1"))

		Assert.DoesNotContain("ZUPTAKE", Items(frm.lstOutputs(0)))
		Assert.DoesNotContain("SAMS", Items(frm.lstOutputs(2)))
		Assert.False(frm.Check6(0).Enabled Or frm.Check4(0).Enabled Or frm.Check3(3).Enabled Or frm.Check13(11).Enabled)
	End Sub

	<Fact>
	Sub SetUp_WithoutSoluteDropsTheSoluteOutputs()
		Dim frm As CfrmOutput = OpenDialog(SimWith("sw_solute=1"))

		' With sw_solute = 1 only TEMP is left, and list 2 keeps just the four drain outputs.
		Assert.Equal({"TEMP"}, Items(frm.lstOutputs(1)))
		Assert.Equal({"SFDMI", "SFDMA", "SFSDMA", "SFSDMI"}, Items(frm.lstOutputs(2)))
		Assert.False(frm.Check10(1).Enabled Or frm.Check11(4).Enabled Or frm.Check13(0).Enabled Or frm.Check14(0).Enabled)
	End Sub

	<Fact>
	Sub DepthText_NamesEachRunOfPickedLayers()
		Dim frm As CfrmOutput = OpenDialog()
		ClickOutput(frm, 0, "THETI")

		' Indices 4 and 5 touch, so they join into one run of 20 to 40 cm. Index 1 stands alone as
		' 5 to 10 cm.
		PickLayers(frm, 1, 4, 5)
		Assert.Equal("Selected depths for THETI: 5.00-10.00cm, 20.00-40.00cm", frm.lblSelectedLayers(0).Text)
		PickLayers(frm, 9)
		Assert.Equal("Selected depths for THETI: 70.00-80.00cm", frm.lblSelectedLayers(0).Text)
	End Sub

	<Fact>
	Sub Parameters_TickShowsTheLayerRangeAndOKStoresIt()
		Dim sFile As String = SimWith()
		Dim frm As CfrmOutput = OpenDialog(sFile)

		' Each of the 11 parameter boxes shows the full range 1 to 10 when ticked and clears it
		' when unticked.
		For i As Short = 0 To 10
			ClickOn(frm.chkParameters(i))
			Assert.Equal({"1", "10"}, {frm.lblFirst(i).Text, frm.lblLast(i).Text})
			ClickOn(frm.chkParameters(i))
			Assert.Equal("", frm.lblFirst(i).Text & frm.lblLast(i).Text)
		Next
		ClickOn(frm.chkParameters(2))
		frm.Command1_Click(frm.Command1, EventArgs.Empty)
		' chkParameters(2) stands for XMPOR in outpg2.
		Dim xmpor As OutputRecord = Entry(outpg2, "XMPOR")
		Assert.Equal({1S, 1S, 10S}, {xmpor.sl, xmpor.l1, xmpor.l2})

		WriteSimFile(sFile)
		frm = OpenDialog(sFile)
		Assert.True(frm.chkParameters(2).Checked)
		Assert.Equal({"1", "10"}, {frm.lblFirst(2).Text, frm.lblLast(2).Text})
	End Sub

	<Fact>
	Sub OK_WithAnEmptyLayeredListSavesAndHides()
		' Solute off removes all but the four drain outputs from list 2, and no drains removes
		' those too, so list 2 ends up empty.
		Dim frm As CfrmOutput = OpenDialog(SimWith("sw_solute=1", "sw_tiledrain=0"))
		Assert.Empty(frm.lstOutputs(2).Items)
		frm.Show()
		ClickOutput(frm, 0, "THETI")

		ClickOn(frm.Command1)

		Assert.False(frm.Visible)
		Assert.Equal(1, CInt(LayOutputs(LayRow("THETI"), 3)))
		frm.Close()
	End Sub
End Class
