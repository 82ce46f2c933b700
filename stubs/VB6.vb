' Stand-in for the VB6 support module of the VB6 compatibility library
' (Microsoft.VisualBasic.Compatibility.VB6), which can't be had here: only the members the Outputs
' dialog calls.
Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public Module VB6

        ' As in VB6, a numeric string is formatted as the number it holds.
        Public Function Format(ByVal Expression As Object, Optional ByVal Style As String = "") As String
            If TypeOf Expression Is String AndAlso IsNumeric(Expression) Then Expression = CDbl(Expression)
            Return Strings.Format(Expression, Style)
        End Function

    End Module

End Namespace
