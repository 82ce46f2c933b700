Option Strict Off
Option Explicit On
Module MACROGlobals

	' One single output: its name, whether it is selected (1), its first and last layer, and
	' whether the dialog offered it.
	Public Structure OutputRecord
		Dim var As String
		Dim sl As Short
		Dim l1 As Short
		Dim l2 As Short
		Dim enabled As Boolean
	End Structure

	' Soil profile: Nhorizon horizons, horizon h named designat(h) with N_Layer(h) layers; Nlayer
	' layers in all, layer i being Z(i) cm thick. All arrays count from 1.
	Public Nlayer As Short
	Public Nhorizon As Short
	Public designat() As String
	Public N_Layer() As Short
	Public Z() As Single

	' The simulation's switches.
	Public sw_metabolite As Short
	Public sw_crop As Short
	Public sw_irrigate As Short
	Public sw_boundary As Short
	Public sw_tiledrain As Short
	Public sw_solute As Short
	Public sw_immobile As Short
	Public sw_evaporate As Short
	Public sw_kinetic As Short
	Public sw_colloid As Short
	Public sw_driving As Short
	Public sw_management As Short

	' Layered outputs, rows and columns from 1: column 1 name, 2 list code (X, G, D or GP), 3 selected
	' state, 4 enabled state, 4 + i the flag of layer i.
	Public LayOutputs(,) As Object

	' Single outputs, filled from index 1.
	Public outpx1(7) As OutputRecord
	Public outpx2(13) As OutputRecord
	Public outpt1(33) As OutputRecord
	Public outpg1(9) As OutputRecord
	Public outpg2(20) As OutputRecord
	Public outpd1(32) As OutputRecord
	Public outpd2(21) As OutputRecord
End Module
