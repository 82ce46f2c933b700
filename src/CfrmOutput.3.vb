Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Friend Class CfrmOutput
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' The current layer choices are stored before SaveOutputs runs, so the layer box shown last is
	''' included. m_bSelection is read only after both calls, and the window stays open while it is
	''' False.
	''' </summary>
	Public Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		
		SetSelectedLayers(CurIndex)
		SaveOutputs()
		
		If Not m_bSelection Then
			MsgBox("Select at least one output", MsgBoxStyle.Exclamation, "Select output")
		Else
			Me.Hide()
		End If
	End Sub
	
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		
		Frame7.Visible = True
		
	End Sub
	
	
	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
		
		Frame7.Visible = False
		
	End Sub

	''' <summary>
	''' Rebuilds the four output boxes from LayOutputs. Only rows whose column 4 is Enabled are
	''' listed. Column 2 picks the box: X, G, D or GP. Rows with any other code are never shown.
	''' </summary>
	Private Sub AddOutputsToLists()
		
		Dim iRowOutputs As Short
		Dim lastrow As Short
		
		Dim o As Object
		
		' The clear loop uses the count of lstLayers, so lstOutputs must have at least as many
		' boxes as lstLayers has.
		lastrow = lstLayers.Count() - 1
		
		For iRowOutputs = 0 To lastrow
			lstOutputs.Item(iRowOutputs).Items.Clear()
		Next iRowOutputs
		
		'** Show outputs..
		For iRowOutputs = 1 To UBound(LayOutputs)
			
			If LayOutputs(iRowOutputs, 4) = MACROConstants.OutputState.Enabled Then
				
				o = LayOutputs(iRowOutputs, 2)
				
				If o = "X" Then
					AddOutput(lstOutputs.Item(0), iRowOutputs)
				ElseIf o = "G" Then 
					AddOutput(lstOutputs.Item(1), iRowOutputs)
				ElseIf o = "D" Then 
					AddOutput(lstOutputs.Item(2), iRowOutputs)
				ElseIf o = "GP" Then 
					AddOutput(lstOutputs.Item(3), iRowOutputs)
				End If

			End If
			
		Next 
		
	End Sub
	
	Private Sub AddOutput(ByRef obj As System.Windows.Forms.CheckedListBox, ByRef i As Short)

		obj.Items.Add(LayOutputs(i, 1))
		If LayOutputs(i, 3) = MACROConstants.OutputState.Selected Then
      ' The new item is made the selected index first, so that SetSelected and SetItemChecked act
      ' on the row just added.
      obj.SelectedIndex = obj.Items.Count - 1
			obj.SetSelected(obj.SelectedIndex, True)
			obj.SetItemChecked(obj.SelectedIndex, True)
		End If

	End Sub

	Private Sub EnableAll()
		
		Dim xl As Short
		
		For xl = 1 To UBound(LayOutputs)
			LayOutputs(xl, 4) = MACROConstants.OutputState.Enabled
		Next xl
		
	End Sub
	
  ''' <summary>
  ''' The order here matters. EnableAll first clears any disabling from an earlier run. The switch
  ''' rules below then set column 4 again. The lists are filled once more at the end, so only
  ''' outputs that still fit the options are offered.
  ''' </summary>
  Public Sub SetUp()
    'This routine calls the other routines to disable unwanted outputs depending on the switches
    ' and then makes the selections from the database for the .SIM file
    ' Selections are made in arrays and the text boxes are filled with the appropriate options

    Dim i As Integer
    Dim rowOutputs As Short
    Dim lastrow As Short
    ReDim CurVar(lstOutputs.Count() - 1)
    IsStartingUp = True
    EnableAll()

    SetupHorizonsGrid()

    ' Load the outputs into the controls
    AddOutputsToLists()

    lastrow = lstLayers.Count() - 1

    'For Now load the variable arrays with the layer winformoutput option
    For rowOutputs = 0 To lastrow
      lstLayers.Item(rowOutputs).Items.Clear()
    Next 'rowOutputs

    ' Each layer box gets one entry per layer, "1" to Nlayer. When Nlayer is 0 the boxes stay
    ' empty.
    For i = 1 To Nlayer
      For rowOutputs = 0 To lstLayers.Count() - 1
        lstLayers.Item(rowOutputs).Items.Add(CStr(i))
      Next ' rowOutputs
    Next

    ' Put items into temporary array
    ReDim TmpOutputs(UBound(LayOutputs, 1), UBound(LayOutputs, 2))
    For i = 1 To UBound(TmpOutputs, 1)
      For rowOutputs = 1 To UBound(TmpOutputs, 2)
        TmpOutputs(i, rowOutputs) = 0
      Next
    Next
    ' This copy is taken after EnableAll but before the switch rules below. So column 4 of
    ' TmpOutputs still shows every output as Enabled.
    For i = 1 To UBound(TmpOutputs, 1)
      For rowOutputs = 1 To UBound(TmpOutputs, 2)
        TmpOutputs(i, rowOutputs) = LayOutputs(i, rowOutputs)
      Next
    Next

    ShowSingleOutputs()

    ' Disable the option to vary immobile sorption for single horizon simulations
    Check1.Item(8).Enabled = False
    Text1.Item(8).Enabled = False
    Text2.Item(8).Enabled = False

    'Show number of outputs selectable per layer
    Label8.Text = Str(Nlayer)

    ' These controls are all turned off here. Each one is turned on again below only when a switch
    ' condition holds, so a control stays disabled unless some rule enables it.
    For i = 0 To 6
      Check10.Item(i).Enabled = False
      Text5.Item(i).Enabled = False
      Text6.Item(i).Enabled = False
    Next
    For i = 0 To 8
      Check11.Item(i).Enabled = False
    Next
    For i = 0 To 31
      Check14.Item(i).Enabled = False
    Next

    For i = 0 To 3
      Check3.Item(i).Enabled = False
      Text3.Item(i).Enabled = False
      Text4.Item(i).Enabled = False
    Next i

    Check4.Item(0).Enabled = False
    Check4.Item(1).Enabled = False

    'If metabolite modelling then disable output of the other tabs
    If Not sw_metabolite = MACROConstants.Switch.NoMetabolite Then
      SSTab1.TabPages.Item(0).Enabled = False
      SSTab1.TabPages.Item(1).Enabled = False
      SSTab1.TabPages.Item(3).Enabled = False
      SSTab1.SelectedIndex = 2
    Else
      ' Enable tabs so that tabs are visible
      SSTab1.TabPages.Item(0).Enabled = True
      SSTab1.TabPages.Item(1).Enabled = True
      SSTab1.TabPages.Item(3).Enabled = True
      SSTab1.SelectedIndex = 0

      ' Check6: crop uptake
      If sw_crop > 1 Then
        For i = 0 To 6
          Check6.Item(i).Enabled = True
        Next
      Else
        For i = 0 To 6
          Check6.Item(i).Enabled = False
        Next
      End If

      ' Check 8: irrigation
      If sw_irrigate > 0 Then
        Check8.Item(0).Enabled = True
        Check8.Item(1).Enabled = True
      Else
        Check8.Item(0).Enabled = False
        Check8.Item(1).Enabled = False
      End If

      ' Check 9: Perennial boundary
      If sw_boundary = MACROConstants.Switch.Perennial Then
        Check9.Item(0).Enabled = True
        Check9.Item(1).Enabled = True
      Else
        Check9.Item(0).Enabled = False
        Check9.Item(1).Enabled = False
      End If

      ' Check7: tile drains
      If sw_tiledrain = MACROConstants.Switch.BareSoil Then
        For i = 0 To 3
          Check7.Item(i).Enabled = True
        Next
      Else
        For i = 0 To 3
          Check7.Item(i).Enabled = False
        Next
      End If
    End If

    'If no metabolite modelling then disable output of all metabolite variables
    If sw_metabolite = MACROConstants.Switch.NoMetabolite Then
      LayOutputs(FindIndex("DEGMIC"), 4) = MACROConstants.OutputState.Disabled
      LayOutputs(FindIndex("DEGMAC"), 4) = MACROConstants.OutputState.Disabled

      For i = 0 To 1
        Check10.Item(7 + i).Enabled = False
        Text5.Item(7 + i).Enabled = False
        Text6.Item(7 + i).Enabled = False
      Next i

      Check11.Item(1).Enabled = True
      Check11.Item(2).Enabled = True
      Check11.Item(3).Enabled = True
      Check10.Item(0).Enabled = True
      Text5.Item(0).Enabled = True
      Text6.Item(0).Enabled = True

      If sw_solute <= 1 Then
        LayOutputs(FindIndex("SOLMIC"), 4) = MACROConstants.OutputState.Disabled
        LayOutputs(FindIndex("SOLMAC"), 4) = MACROConstants.OutputState.Disabled
        LayOutputs(FindIndex("SFLOW"), 4) = MACROConstants.OutputState.Disabled
        LayOutputs(FindIndex("SFLOWOUT"), 4) = MACROConstants.OutputState.Disabled
        LayOutputs(FindIndex("SAMS"), 4) = MACROConstants.OutputState.Disabled
        LayOutputs(FindIndex("CEXCH"), 4) = MACROConstants.OutputState.Disabled
      End If

      ' Check 10: solute movement, sorption categories
      If sw_solute > 1 Then
        For i = 1 To 4
          Check10.Item(i).Enabled = True
          Text5.Item(i).Enabled = True
          Text6.Item(i).Enabled = True
        Next

        Check11.Item(4).Enabled = True
        Check11.Item(5).Enabled = True
        If sw_boundary = MACROConstants.Switch.Perennial Then
          Check11.Item(8).Enabled = True
        End If

        If sw_immobile > 1 Then
          Check10.Item(5).Enabled = True
          Text5.Item(5).Enabled = True
          Text6.Item(5).Enabled = True
        End If

        If sw_solute = MACROConstants.Switch.Annual Then
          Check10.Item(6).Enabled = True
          Text5.Item(6).Enabled = True
          Text6.Item(6).Enabled = True
        End If
      End If

      ' Check11: total solute in system
      ' Option 0: evaporation
      If sw_evaporate = MACROConstants.Switch.Annual Then
        Check11.Item(0).Enabled = True
      End If

      ' Check 11, option 6: seepage
      If sw_boundary = MACROConstants.Switch.BareSoil Or sw_boundary = MACROConstants.Switch.LysimeterWithFreeDrainage Then
        Check11.Item(6).Enabled = True
      End If

      '  Check 11, option 7: tile drain
      If sw_tiledrain = MACROConstants.Switch.BareSoil Then
        Check11.Item(7).Enabled = True
      End If

    Else

      ' Check 10: solute movement, sorption categories
      If sw_metabolite = MACROConstants.Switch.BareSoil And sw_solute = MACROConstants.Switch.Annual Then
        For i = 0 To 1
          Check10.Item(7 + i).Enabled = True
          Text5.Item(7 + i).Enabled = True
          Text6.Item(7 + i).Enabled = True
        Next i
      Else
        LayOutputs(FindIndex("DEGMIC"), 4) = MACROConstants.OutputState.Disabled
        LayOutputs(FindIndex("DEGMAC"), 4) = MACROConstants.OutputState.Disabled
      End If
    End If

    ' Check 8: Immobile concentrations
    If sw_immobile > 1 And sw_metabolite = MACROConstants.Switch.NoMetabolite Then
      Check1.Item(8).Enabled = True
      Text1.Item(8).Enabled = True
      Text2.Item(8).Enabled = True
    End If

    ' Check2: Flow and drain
    Check3.Item(0).Enabled = True
    Text3.Item(0).Enabled = True
    Text4.Item(0).Enabled = True

    If sw_tiledrain = MACROConstants.Switch.BareSoil Then
      For i = 1 To 2
        Check3.Item(i).Enabled = True
        Text3.Item(i).Enabled = True
        Text4.Item(i).Enabled = True
      Next i
    End If

    If Not sw_tiledrain = MACROConstants.Switch.BareSoil Then
      LayOutputs(FindIndex("DRAINFLO"), 4) = MACROConstants.OutputState.Disabled
      ' Total drain flow
      LayOutputs(FindIndex("DRAINMI"), 4) = MACROConstants.OutputState.Disabled
      ' Total immobile solute drain flux
      LayOutputs(FindIndex("SFDMI"), 4) = MACROConstants.OutputState.Disabled
      ' Cumulative immobile solute drain outflow
      LayOutputs(FindIndex("SFDMA"), 4) = MACROConstants.OutputState.Disabled
      ' Cumulative immobile solute drain outflow
      LayOutputs(FindIndex("SFSDMI"), 4) = MACROConstants.OutputState.Disabled
      ' Cumulative immobile solute drain outflow
      LayOutputs(FindIndex("SFSDMA"), 4) = MACROConstants.OutputState.Disabled
      ' Cumulative immobile solute drain outflow
    Else
      LayOutputs(FindIndex("DRAINFLO"), 4) = MACROConstants.OutputState.Enabled
      ' Total drain flow
      LayOutputs(FindIndex("DRAINMI"), 4) = MACROConstants.OutputState.Enabled
      ' Total immobile solute drain flux
      LayOutputs(FindIndex("SFDMI"), 4) = MACROConstants.OutputState.Enabled
      ' Cumulative immobile solute drain outflow
      LayOutputs(FindIndex("SFDMA"), 4) = MACROConstants.OutputState.Enabled
      ' Cumulative immobile solute drain outflow
      LayOutputs(FindIndex("SFSDMI"), 4) = MACROConstants.OutputState.Enabled
      ' Cumulative immobile solute drain outflow
      LayOutputs(FindIndex("SFSDMA"), 4) = MACROConstants.OutputState.Enabled
      ' Cumulative immobile solute drain outflow
    End If

    ' Check3: Crop water
    If sw_crop > 1 Then
      Check3.Item(3).Enabled = True
      Text3.Item(3).Enabled = True
      Text4.Item(3).Enabled = True

      Check4.Item(0).Enabled = True
      Check4.Item(1).Enabled = True
    End If

    If sw_crop <= 1 Then ' No crop
      LayOutputs(FindIndex("ZUPTAKE"), 4) = MACROConstants.OutputState.Disabled
    End If


    If sw_crop > 1 Then
      Check4.Item(0).Enabled = True
      Check4.Item(1).Enabled = True
    End If

    ' Check13, total solute in system
    For i = 0 To 14
      Check13.Item(i).Enabled = False
      Text9.Item(i).Enabled = False
      Text10.Item(i).Enabled = False
    Next i

    ' Surface and top layer conc
    If sw_solute > 0 Then
      If sw_kinetic = MACROConstants.Switch.NoMetabolite Then
        LayOutputs(FindIndex("ADMI_KIN"), 4) = MACROConstants.OutputState.Disabled
        ' Kinetic sorption input data
      Else
        LayOutputs(FindIndex("ADMI_KIN"), 4) = MACROConstants.OutputState.Enabled
        ' Kinetic sorption input data
      End If
    End If

    If Not sw_solute = MACROConstants.Switch.Annual Then
      LayOutputs(FindIndex("ADMI"), 4) = MACROConstants.OutputState.Disabled
      ' Cumulative input flux of immobile in soil
      LayOutputs(FindIndex("ADMA"), 4) = MACROConstants.OutputState.Disabled
      ' Accumulated amount of immobile in soil
      LayOutputs(FindIndex("PAMT"), 4) = MACROConstants.OutputState.Disabled
      ' Plant uptake of solute
      LayOutputs(FindIndex("CAMT"), 4) = MACROConstants.OutputState.Disabled
      ' Total amount of solute in soil
      LayOutputs(FindIndex("COLCMI"), 4) = MACROConstants.OutputState.Disabled
      ' Amount of immobile in colloid
      LayOutputs(FindIndex("COLCMA"), 4) = MACROConstants.OutputState.Disabled
      ' Amount of activities in colloid
    End If
    If sw_solute <= 1 Then
      LayOutputs(FindIndex("PAM"), 4) = MACROConstants.OutputState.Disabled
      ' Plant uptake of solute
      LayOutputs(FindIndex("CAM"), 4) = MACROConstants.OutputState.Disabled
      ' Amount of soil solute
      LayOutputs(FindIndex("PCAA"), 4) = MACROConstants.OutputState.Disabled
      ' Amount of activities
    End If

    If sw_solute > 1 And sw_crop <= 1 Then
      LayOutputs(FindIndex("SAMS"), 4) = MACROConstants.OutputState.Disabled
    End If

    If sw_solute > 1 Then
      For i = 0 To 2
        Check13.Item(i).Enabled = True
        Text9.Item(i).Enabled = True
        Text10.Item(i).Enabled = True
      Next i

      For i = 0 To 6
        Check14.Item(i).Enabled = True
      Next i
      If sw_boundary = MACROConstants.Switch.Perennial Then
        Check14.Item(27).Enabled = True
        Check14.Item(28).Enabled = True
      End If

      If sw_immobile > 1 Then
        Check14.Item(31).Enabled = True
      End If

      If sw_tiledrain = MACROConstants.Switch.BareSoil Then
        For i = 7 To 10
          Check14.Item(i).Enabled = True
        Next i
      End If

      If sw_crop > 1 Then
        Check13.Item(11).Enabled = True
        Text9.Item(11).Enabled = True
        Text10.Item(11).Enabled = True
      End If

      Check14.Item(22).Enabled = True
      Check14.Item(23).Enabled = True
    End If

    If sw_solute = MACROConstants.Switch.Annual Then
      For i = 3 To 10
        Check13.Item(i).Enabled = True
        Text9.Item(i).Enabled = True
        Text10.Item(i).Enabled = True
      Next i

      For i = 11 To 13
        Check14.Item(i).Enabled = True
      Next i

      If sw_crop > 1 Then Check14.Item(24).Enabled = True
      If sw_colloid = MACROConstants.Switch.BareSoil Then
        Check14.Item(29).Enabled = True
        Check14.Item(30).Enabled = True
      End If

      If sw_driving = MACROConstants.Switch.Annual Then
        For i = 12 To 13
          Check13.Item(i).Enabled = True
          Text9.Item(i).Enabled = True
          Text10.Item(i).Enabled = True
        Next i
        For i = 14 To 21
          Check14.Item(i).Enabled = True
        Next i
      End If

    End If

    ' Index 14 needs both sw_solute above 2 and mobile/immobile flow (sw_immobile > 1).
    If sw_solute > 2 And sw_immobile > 1 Then
      Check13.Item(14).Enabled = True
      Text9.Item(14).Enabled = True
      Text10.Item(14).Enabled = True
    End If

    If sw_solute = MACROConstants.Switch.Tritium Then
      Check14.Item(25).Enabled = True
      Check14.Item(26).Enabled = True
    End If

    ' Turn these parameters off to stop the runmacro.OGG file from trying to interpolate these (they are a fixed concentration))

    LayOutputs(FindIndex("ZAM"), 4) = MACROConstants.OutputState.Disabled
    LayOutputs(FindIndex("COLCMI"), 4) = MACROConstants.OutputState.Disabled
    LayOutputs(FindIndex("COLCMA"), 4) = MACROConstants.OutputState.Disabled
    LayOutputs(FindIndex("THETAM"), 4) = MACROConstants.OutputState.Disabled
    LayOutputs(FindIndex("SOLIMOB"), 4) = MACROConstants.OutputState.Disabled

    If sw_management = MACROConstants.Switch.NoMetabolite Then
      SSTab1.TabPages.Item(4).Enabled = False
    Else
      SSTab1.TabPages.Item(4).Enabled = True
      LayOutputs(FindIndex("TSEXT"), 4) = MACROConstants.OutputState.Disabled
    End If

    ' The lists are rebuilt because column 4 has changed since the first fill. Without this step,
    ' outputs that were just disabled would still be shown.
    AddOutputsToLists()

    'Check for any outputs which have been selected
    CheckSelectedLayeredOutputs()

    IsStartingUp = False

  End Sub

  ''' <summary>
  ''' Each row is selected in turn so that .Text gives its name, and the name is looked up with
  ''' FindIndex. Every list item must therefore be a name FindIndex can resolve. The last row of
  ''' each box is left selected.
  ''' </summary>
  Private Sub CheckSelectedLayeredOutputs()
    ' Select the outputs in the checked list box
    Dim iOutputBox As Integer
    Dim iRowCount As Integer

    For iOutputBox = 0 To lstOutputs.Count() - 1
      For iRowCount = 0 To lstOutputs(iOutputBox).Items.Count - 1
        lstOutputs.Item(iOutputBox).SelectedIndex = iRowCount

        Dim i As Short
        i = FindIndex(lstOutputs.Item(iOutputBox).Text)

        If LayOutputs(i, 3) = MACROConstants.OutputState.Selected Then
          lstOutputs.Item(iOutputBox).SetItemChecked(iRowCount, True)
        End If

      Next iRowCount
    Next iOutputBox
  End Sub

  Public Sub frmOutput_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
    ' SetUp runs only on the first activation. Later activations keep the user's current choices
    ' until IsEditing is set back to False.
    If IsEditing = False Then
      SetUp()
      IsEditing = True
    End If
  End Sub

  Private Sub SetupHorizonsGrid()
    ' Setup the appropriate horizon depths on the outputs form
    SetHorizonDepths(Me.txtHorizons1)
    SetHorizonDepths(Me.txtHorizons2)
    SetHorizonDepths(Me.txtHorizons3)
    SetHorizonDepths(Me.txtHorizons4)
  End Sub

  ''' <summary>
  ''' Writes one line per horizon with its first and last layer. Layers are numbered from 1 without
  ''' gaps. For example, N_Layer = {3, 5} gives horizon 1 as layers 1–3 and horizon 2 as layers 4–8.
  ''' </summary>
  Private Sub SetHorizonDepths(ByRef txtbox As System.Windows.Forms.TextBox)
    'Set the horizon depths for the output screens
    Dim i As Integer
    Dim z1 As Integer
    With txtbox
      .Text = ""
      'clear the control, otherwise items are duplicated
      z1 = 1
      ' The heading replaces any earlier text, so repeated calls do not add rows.
      .Text = MACROConstants.TableHeading.Horizon.ToString() & vbTab & MACROConstants.TableHeading.Upper.ToString() & vbTab & MACROConstants.TableHeading.Lower.ToString() & vbCrLf
      For i = 1 To Nhorizon
        .Text = .Text & designat(i) & vbTab & z1 & vbTab & z1 + N_Layer(i) - 1 & vbCrLf
        z1 = z1 + N_Layer(i)
      Next i
    End With
  End Sub
  Private Sub frmOutput_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
    Icon = frmMain.Icon
  End Sub
End Class
