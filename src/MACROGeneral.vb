Option Strict Off
Option Explicit On
Module MACROGeneral

	' Output name -> description, read from OutputHelp.txt beside the program on first use.
	Private m_OutputHelp As Collection

	' Puts the description of output Name into lbl (empty for a name the help file lacks).
	Public Sub HELP_Output(ByVal Name As String, ByVal lbl As System.Windows.Forms.Label)
		Dim sLine As String
		Dim iTab As Integer
		If m_OutputHelp Is Nothing Then
			m_OutputHelp = New Collection
			For Each sLine In System.IO.File.ReadAllLines(System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "OutputHelp.txt"))
				iTab = InStr(sLine, vbTab)
				If iTab > 0 And Not m_OutputHelp.Contains(Left(sLine, iTab - 1)) Then
					m_OutputHelp.Add(Mid(sLine, iTab + 1), Left(sLine, iTab - 1))
				End If
			Next sLine
		End If
		If m_OutputHelp.Contains(Name) Then
			lbl.Text = Name & ": " & m_OutputHelp(Name)
		Else
			lbl.Text = ""
		End If
	End Sub
End Module
