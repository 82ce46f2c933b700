Option Strict Off
Option Explicit On
Module MACROStart

	' The simulation setup file, one item a line (its format is in the README), and the next line
	' to read.
	Private m_Lines() As String
	''' <summary>
	''' Index into m_Lines of the next line NextItem will return. It counts from 0, unlike the
	''' 1-based arrays it fills.
	''' </summary>
	Private m_Line As Integer

	' Reads the setup file named first on the command line (the shipped example when none), shows
	' the Outputs dialog on it and writes the file back when the dialog closes.
	Public Sub Main(ByVal CmdArgs() As String)
		Dim sFile As String
		Dim frmMain As CfrmMain
		Dim frmOutput As CfrmOutput

		If CmdArgs.Length > 0 Then
			sFile = CmdArgs(0)
		Else
			sFile = System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "example.sim")
		End If
		' The globals are filled before the dialog is built, and written back after ShowDialog
		' returns, whichever button closed it. After Cancel the globals still hold what was read,
		' so the same values are rewritten.
		Call ReadSimFile(sFile)
		frmMain = New CfrmMain
		frmOutput = New CfrmOutput(frmMain)
		frmOutput.ShowDialog()
		Call WriteSimFile(sFile)
	End Sub

	''' <summary>
	''' Items are taken strictly in turn, so this order must match WriteSimFile line for line. An
	''' item that Val can't read gives 0. A file that runs short throws in NextItem.
	''' </summary>
	Public Sub ReadSimFile(ByVal sFile As String)
		Dim h, i, j As Short
		Dim nRows As Short

		m_Lines = System.IO.File.ReadAllLines(sFile)
		m_Line = 0
		sw_metabolite = Val(NextItem())
		sw_crop = Val(NextItem())
		sw_irrigate = Val(NextItem())
		sw_boundary = Val(NextItem())
		sw_tiledrain = Val(NextItem())
		sw_solute = Val(NextItem())
		sw_immobile = Val(NextItem())
		sw_evaporate = Val(NextItem())
		sw_kinetic = Val(NextItem())
		sw_colloid = Val(NextItem())
		sw_driving = Val(NextItem())
		sw_management = Val(NextItem())

		Nhorizon = Val(NextItem())
		' ReDim makes bounds 0 to Nhorizon, so slot 0 stays unused and horizons sit at 1 to
		' Nhorizon.
		ReDim designat(Nhorizon)
		ReDim N_Layer(Nhorizon)
		' Z is cut back to slot 0 so that Preserve below grows it one horizon at a time.
		ReDim Z(0)
		Nlayer = 0
		For h = 1 To Nhorizon
			designat(h) = NextItem()
			N_Layer(h) = Val(NextItem())
			' For example, horizons of 4 and then 6 layers grow Z to 4 and then to 10, ending with
			' Nlayer = 10.
			ReDim Preserve Z(Nlayer + N_Layer(h))
			For i = 1 To N_Layer(h)
				Nlayer = Nlayer + 1
				Z(Nlayer) = Val(NextItem())
			Next i
		Next h

		nRows = Val(NextItem())
		' With 10 layers each row has 14 columns. Layer j's flag sits in column 4 + j, so layer 1
		' is column 5.
		ReDim LayOutputs(nRows, 4 + Nlayer)
		For i = 1 To nRows
			LayOutputs(i, 1) = NextItem()
			LayOutputs(i, 2) = NextItem()
			LayOutputs(i, 3) = CShort(Val(NextItem()))
			' Column 4 is not in the file. Every row read is marked Enabled, and WriteSimFile
			' leaves this column out.
			LayOutputs(i, 4) = MACROConstants.OutputState.Enabled
			For j = 1 To Nlayer
				LayOutputs(i, 4 + j) = CShort(Val(NextItem()))
			Next j
		Next i

		' The record counts come from the arrays' fixed bounds, not from the file, so each array
		' takes 4 lines per record (outpx1 takes 7 × 4 = 28 lines). The enabled field is not read.
		Call ReadSingleOutputs(outpx1)
		Call ReadSingleOutputs(outpx2)
		Call ReadSingleOutputs(outpt1)
		Call ReadSingleOutputs(outpg1)
		Call ReadSingleOutputs(outpg2)
		Call ReadSingleOutputs(outpd1)
		Call ReadSingleOutputs(outpd2)
	End Sub

	Public Sub WriteSimFile(ByVal sFile As String)
		Dim h, i, j As Short
		' Opening a StreamWriter this way replaces the file's previous contents.
		Dim fOut As New System.IO.StreamWriter(sFile)

		fOut.WriteLine(sw_metabolite)
		fOut.WriteLine(sw_crop)
		fOut.WriteLine(sw_irrigate)
		fOut.WriteLine(sw_boundary)
		fOut.WriteLine(sw_tiledrain)
		fOut.WriteLine(sw_solute)
		fOut.WriteLine(sw_immobile)
		fOut.WriteLine(sw_evaporate)
		fOut.WriteLine(sw_kinetic)
		fOut.WriteLine(sw_colloid)
		fOut.WriteLine(sw_driving)
		fOut.WriteLine(sw_management)

		fOut.WriteLine(Nhorizon)
		j = 0
		For h = 1 To Nhorizon
			fOut.WriteLine(designat(h))
			fOut.WriteLine(N_Layer(h))
			For i = 1 To N_Layer(h)
				j = j + 1
				' Str puts a leading space before a positive number, and Trim removes it so the
				' line reads back through Val.
				fOut.WriteLine(Trim(Str(Z(j))))
			Next i
		Next h

		' The row count is the nRows given to ReDim in ReadSimFile, because rows are counted from
		' 1.
		fOut.WriteLine(UBound(LayOutputs, 1))
		For i = 1 To UBound(LayOutputs, 1)
			fOut.WriteLine(LayOutputs(i, 1))
			fOut.WriteLine(LayOutputs(i, 2))
			fOut.WriteLine(CShort(LayOutputs(i, 3)))
			For j = 1 To Nlayer
				fOut.WriteLine(CShort(LayOutputs(i, 4 + j)))
			Next j
		Next i

		Call WriteSingleOutputs(fOut, outpx1)
		Call WriteSingleOutputs(fOut, outpx2)
		Call WriteSingleOutputs(fOut, outpt1)
		Call WriteSingleOutputs(fOut, outpg1)
		Call WriteSingleOutputs(fOut, outpg2)
		Call WriteSingleOutputs(fOut, outpd1)
		Call WriteSingleOutputs(fOut, outpd2)
		fOut.Close()
	End Sub

	''' <summary>
	''' Index 0 of each array is left untouched; records 1 to UBound are filled, four lines each.
	''' </summary>
	Private Sub ReadSingleOutputs(ByRef outp() As OutputRecord)
		Dim i As Short
		For i = 1 To UBound(outp)
			outp(i).var = NextItem()
			outp(i).sl = Val(NextItem())
			outp(i).l1 = Val(NextItem())
			outp(i).l2 = Val(NextItem())
		Next i
	End Sub

	Private Sub WriteSingleOutputs(ByRef fOut As System.IO.StreamWriter, ByRef outp() As OutputRecord)
		Dim i As Short
		For i = 1 To UBound(outp)
			fOut.WriteLine(outp(i).var)
			fOut.WriteLine(outp(i).sl)
			fOut.WriteLine(outp(i).l1)
			fOut.WriteLine(outp(i).l2)
		Next i
	End Sub

	''' <summary>
	''' There is no bounds check: a call past the last line throws IndexOutOfRangeException.
	''' </summary>
	Private Function NextItem() As String
		NextItem = m_Lines(m_Line)
		m_Line = m_Line + 1
	End Function
End Module
