Option Strict Off
Option Explicit On
Module MACROConstants

	' State of a layered output: column 4 of LayOutputs holds Disabled or Enabled, column 3 holds
	' Selected for a picked output.
	Public Enum OutputState
		Disabled = 0
		Enabled = -1
		Selected = 1
	End Enum

	' Values of the simulation's switches (sw_...).
	Public Enum Switch
		NoMetabolite = 0
		BareSoil = 1
		Annual = 2
		Perennial = 3
		Tritium = 3
		LysimeterWithFreeDrainage = 4
	End Enum

	' Column headings of the horizon tables.
	Public Enum TableHeading
		Horizon
		Upper
		Lower
	End Enum
End Module
