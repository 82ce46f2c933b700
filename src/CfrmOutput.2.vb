' Keeps the output-selection dialog in step with the saved output tables. ShowSingleOutputs copies
' each table entry's selection flag into the checkbox control arrays, matching boxes by caption,
' and for the layered groups it also copies the entry's first and last layer. The
' CheckStateChanged handlers react to every state change, including those made by
' ShowSingleOutputs and by the select-all buttons. The layered groups fill empty layer boxes with
' 1 and Nlayer or clear them, and the other groups pass the box caption and Label1 to HELP_Output,
' as their MouseMove handlers also do. Only the Check1, Check10, Check11, Check13 and Check14
' handlers do nothing while IsInitializing is true.
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class CfrmOutput
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the saved output selections into the dialog. Each checkbox is matched to an output
    ''' entry by exact equality of its caption with the entry's var, and sl = 1 marks that entry as
    ''' selected. The layered groups (Check1, Check3, Check10 and Check13) also show the entry's
    ''' first and last layer, l1 and l2, in their paired text boxes, and chkParameters in its
    ''' lblFirst and lblLast labels. The other groups have only the checkbox.
    ''' </summary>
    Public Sub ShowSingleOutputs()
        'Puts values in checkboxes with corresponding indexes
        Dim Index As Integer
        ' For each box, every entry from 0 to 13 is compared with its caption. A box whose caption
        ' matches no entry keeps the state it already had, and if two entries share a caption the
        ' later one decides. Text1 and Text2 are read with the same Index, so they need at least
        ' Check1.Count elements.
        For Index = 0 To Check1.Count - 1
            Dim i As Integer
            For i = 0 To 13
                If Check1(Index).Text = outpx2(i).var Then
                    If outpx2(i).sl = 1 Then
                        ' The state is set before the layer boxes are written. If the change fires
                        ' Check1_CheckStateChanged while IsInitializing is false, that handler may
                        ' first fill empty boxes with 1 and Nlayer and move focus. The next two
                        ' lines then overwrite the boxes with the saved values, so l1 = 2 and l2 =
                        ' 4 show "2" and "4".
                        Check1(Index).CheckState = System.Windows.Forms.CheckState.Checked
                        Me.Text1(Index).text = CStr(outpx2(i).l1)
                        Me.Text2(Index).text = CStr(outpx2(i).l2)
                    Else
                        ' The boxes are cleared before the box is unchecked, so the handler's own
                        ' clearing finds them already empty.
                        Me.Text1(Index).text = ""
                        Me.Text2(Index).Text = ""
                        Me.Check1(Index).CheckState = System.Windows.Forms.CheckState.Unchecked
                    End If
                End If
            Next
        Next
        
        ' Check3 is matched against the same outpx2 entries as Check1. Check3_CheckStateChanged
        ' has no IsInitializing test, so any state change made here always triggers its
        ' fill-and-focus step or its clear step.
        For Index = 0 To Me.Check3.Count - 1
            Dim i As Integer
            For i = 0 To 13
                If Me.Check3(Index).Text = outpx2(i).var Then
                    If outpx2(i).sl = 1 Then
                        Check3(Index).CheckState = System.Windows.Forms.CheckState.Checked
                        Me.Text3(Index).text = CStr(outpx2(i).l1)
                        Me.Text4(Index).text = CStr(outpx2(i).l2)
                    Else
                        Me.Text3(Index).text = ""
                        Me.Text4(Index).Text = ""
                        Me.Check3(Index).CheckState = System.Windows.Forms.CheckState.Unchecked
                    End If
                End If
            Next
        Next
        
        ' Check2 and Check4 are both matched against the eight outpx1 entries and carry no layer
        ' range.
        For Index = 0 To Me.Check2.Count - 1
            Dim i As Integer
            For i = 0 To 7
                If Me.Check2(Index).Text = outpx1(i).var Then
                    If outpx1(i).sl = 1 Then
                        Me.Check2(Index).CheckState = System.Windows.Forms.CheckState.Checked
                    Else
                        Me.Check2(Index).CheckState = System.Windows.Forms.CheckState.Unchecked
                    End If
                End If
            Next
        Next
        
        For Index = 0 To Me.Check4.Count - 1
            Dim i As Integer
            For i = 0 To 7
                If Me.Check4(Index).Text = outpx1(i).var Then
                    If outpx1(i).sl = 1 Then
                        Me.Check4(Index).CheckState = System.Windows.Forms.CheckState.Checked
                    Else
                        Me.Check4(Index).CheckState = System.Windows.Forms.CheckState.Unchecked
                    End If
                End If
            Next
        Next
        
        ' Check6, Check5, Check8, Check9 and Check7 all draw from the 34 outpt1 entries. Their
        ' CheckStateChanged handlers have no IsInitializing test, so each box whose state changes
        ' here also calls HELP_Output.
        For Index = 0 To Me.Check6.Count - 1
            Dim i As Integer
            For i = 0 To 33
                If Me.Check6(Index).Text = outpt1(i).var Then
                    If outpt1(i).sl = 1 Then
                        Me.Check6(Index).CheckState = System.Windows.Forms.CheckState.Checked
                    Else
                        Me.Check6(Index).CheckState = System.Windows.Forms.CheckState.Unchecked
                    End If
                End If
            Next
        Next
        
        For Index = 0 To Me.Check5.Count - 1
            Dim i As Integer
            For i = 0 To 33
                If Me.Check5(Index).Text = outpt1(i).var Then
                    If outpt1(i).sl = 1 Then
                        Me.Check5(Index).CheckState = System.Windows.Forms.CheckState.Checked
                    Else
                        Me.Check5(Index).CheckState = System.Windows.Forms.CheckState.Unchecked
                    End If
                End If
            Next
        Next
        
        For Index = 0 To Me.Check8.Count - 1
            Dim i As Integer
            For i = 0 To 33
                If Me.Check8(Index).Text = outpt1(i).var Then
                    If outpt1(i).sl = 1 Then
                        Me.Check8(Index).CheckState = System.Windows.Forms.CheckState.Checked
                    Else
                        Me.Check8(Index).CheckState = System.Windows.Forms.CheckState.Unchecked
                    End If
                End If
                ' Check9 is tested inside Check8's loop with the same Index. It therefore needs at
                ' least Check8.Count elements, and any Check9 box past that count is never updated
                ' by this method.
                If Me.Check9(Index).Text = outpt1(i).var Then
                    If outpt1(i).sl = 1 Then
                        Me.Check9(Index).CheckState = System.Windows.Forms.CheckState.Checked
                    Else
                        Me.Check9(Index).CheckState = System.Windows.Forms.CheckState.Unchecked
                    End If
                End If
            Next
        Next
        
        For Index = 0 To Me.Check7.Count - 1
            Dim i As Integer
            For i = 0 To 33
                If Me.Check7(Index).Text = outpt1(i).var Then
                    If outpt1(i).sl = 1 Then
                        Me.Check7(Index).CheckState = System.Windows.Forms.CheckState.Checked
                    Else
                        Me.Check7(Index).CheckState = System.Windows.Forms.CheckState.Unchecked
                    End If
                End If
            Next
        Next
        
        ' Check10 and chkParameters share the 21 outpg2 entries, and Check10 shows the layer range
        ' in Text5 and Text6.
        For Index = 0 To Me.Check10.Count - 1
            Dim i As Integer
            For i = 0 To 20
                If Me.Check10(Index).Text = outpg2(i).var Then
                    If outpg2(i).sl = 1 Then
                        Me.Check10(Index).CheckState = System.Windows.Forms.CheckState.Checked
                        Me.Text5(Index).text = CStr(outpg2(i).l1)
                        Me.Text6(Index).text = CStr(outpg2(i).l2)
                    Else
                        Me.Text5(Index).text = ""
                        Me.Text6(Index).Text = ""
                        Me.Check10(Index).CheckState = System.Windows.Forms.CheckState.Unchecked
                    End If
                End If
            Next
        Next

        ' chkParameters shows the range in labels rather than in text boxes. Its handler runs
        ' regardless of IsInitializing, so checking a box here first fills empty labels with 1 and
        ' Nlayer, and the saved l1 and l2 then replace them.
        For Index = 0 To Me.chkParameters.Count - 1
            Dim i As Integer
            For i = 0 To 20
                If Me.chkParameters(Index).Text = outpg2(i).var Then
                    If outpg2(i).sl = 1 Then
                        Me.chkParameters(Index).CheckState = System.Windows.Forms.CheckState.Checked
                        Me.lblFirst(Index).Text = CStr(outpg2(i).l1)
                        Me.lblLast(Index).Text = CStr(outpg2(i).l2)
                    Else
                        Me.lblFirst(Index).Text = ""
                        Me.lblLast(Index).Text = ""
                        Me.chkParameters(Index).CheckState = System.Windows.Forms.CheckState.Unchecked
                    End If
                End If
            Next
        Next
        
        ' Check11 reads the ten outpg1 entries, Check14 the 33 outpd1 entries and Check13 the 22
        ' outpd2 entries. Of these three groups, only Check13 carries a layer range, in Text9 and
        ' Text10.
        For Index = 0 To Me.Check11.Count - 1
            Dim i As Integer
            For i = 0 To 9
                If Me.Check11(Index).Text = outpg1(i).var Then
                    If outpg1(i).sl = 1 Then
                        Me.Check11(Index).CheckState = System.Windows.Forms.CheckState.Checked
                    Else
                        Me.Check11(Index).CheckState = System.Windows.Forms.CheckState.Unchecked
                    End If
                End If
            Next
        Next
        
        For Index = 0 To Me.Check14.Count - 1
            Dim i As Integer
            For i = 0 To 32
                If Me.Check14(Index).Text = outpd1(i).var Then
                    If outpd1(i).sl = 1 Then
                        Me.Check14(Index).CheckState = System.Windows.Forms.CheckState.Checked
                    Else
                        Me.Check14(Index).CheckState = System.Windows.Forms.CheckState.Unchecked
                    End If
                End If
            Next
        Next
        
        For Index = 0 To Me.Check13.Count - 1
            Dim i As Integer
            For i = 0 To 21
                If Me.Check13(Index).Text = outpd2(i).var Then
                    If outpd2(i).sl = 1 Then
                        Me.Check13(Index).CheckState = System.Windows.Forms.CheckState.Checked
                        Me.Text9(Index).text = CStr(outpd2(i).l1)
                        Me.Text10(Index).text = CStr(outpd2(i).l2)
                    Else
                        Me.Text9(Index).text = ""
                        Me.Text10(Index).Text = ""
                        Me.Check13(Index).CheckState = System.Windows.Forms.CheckState.Unchecked
                    End If
                End If
            Next
        Next
        
    End Sub
	
    ''' <summary>
    ''' Keeps Check1's paired layer boxes consistent with the box. Only empty boxes get defaults, so
    ''' a range already in the boxes when the box becomes checked is kept. With Nlayer = 5 and both
    ''' boxes empty, checking gives "1" and "5". With Text1 = "3" and Text2 empty, it gives "3" and
    ''' "5".
    ''' </summary>
    Private Sub Check1_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1.CheckStateChanged
        Dim Index As Short
        If Not IsInitializing Then
            Index = Check1.GetIndex(eventSender)
            ' An Indeterminate box falls to the Else branch and loses its range, just like an
            ' unchecked one.
            If Check1(Index).CheckState = CheckState.Checked Then
                ' The integer 1 and Nlayer are turned into the box text by implicit conversion.
                If Len(Me.Text1(Index).text) = 0 Then Me.Text1(Index).text = 1
                If Len(Me.Text2(Index).text) = 0 Then Me.Text2(Index).text = Nlayer
                ' Focus is only requested for a visible box, which lets the user edit the first
                ' layer straight away.
                If Me.Text1(Index).Visible Then Me.Text1(Index).Focus()
            Else
                Me.Text1(Index).Text = ""
                Me.Text2(Index).Text = ""
            End If
        End If
    End Sub


    Private Sub Check10_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check10.CheckStateChanged
        Dim Index As Short
        If Not IsInitializing Then
            ' GetIndex maps the sender back to its position in the Check10 array, which is also
            ' the position of its Text5 and Text6 pair.
            Index = Check10.GetIndex(eventSender)
            ' Same rule as Check1: empty boxes default to layers 1 to Nlayer, and any other state
            ' clears the range.
            If Me.Check10(Index).CheckState = CheckState.Checked Then
                If Len(Text5(Index).text) = 0 Then Text5(Index).text = 1
                If Len(Text6(Index).text) = 0 Then Text6(Index).text = Nlayer
                If Me.Text5(Index).Visible Then Me.Text5(Index).Focus()
            Else
                Me.Text5(Index).Text = ""
                Me.Text6(Index).Text = ""
            End If
        End If
    End Sub


    ''' <summary>
    ''' A state change outside initialization passes the box's caption and Label1 to HELP_Output.
    ''' Mouse movement over the box does the same through Check11_MouseMove.
    ''' </summary>
    Private Sub Check11_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check11.CheckStateChanged
        If Not IsInitializing Then
            Dim Index As Short = Check11.GetIndex(eventSender)
            Call HELP_Output(Check11(Index).Text, Label1)
        End If
    End Sub

    Private Sub Check11_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Check11.MouseMove
        Dim Index As Short = Check11.GetIndex(eventSender)
        Call HELP_Output(Check11(Index).Text, Label1)
    End Sub


    ''' <summary>
    ''' Follows the same pattern as Check1, using Text9 and Text10 and honouring IsInitializing.
    ''' With Nlayer = 3 and empty boxes, checking gives "1" and "3".
    ''' </summary>
    Private Sub Check13_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check13.CheckStateChanged
        Dim Index As Short
        If Not IsInitializing Then
            Index = Check13.GetIndex(eventSender)
            If Me.Check13(Index).CheckState = CheckState.Checked Then
                If Len(Text9(Index).text) = 0 Then Text9(Index).text = 1
                If Len(Text10(Index).text) = 0 Then Text10(Index).text = Nlayer
                If Me.Text9(Index).Visible Then Me.Text9(Index).Focus()
            Else
                Me.Text9(Index).Text = ""
                Me.Text10(Index).Text = ""
            End If
        End If
    End Sub


    ''' <summary>
    ''' Mirrors Check11: a state change outside initialization and mouse movement both hand the
    ''' caption and Label1 to HELP_Output.
    ''' </summary>
    Private Sub Check14_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check14.CheckStateChanged
        If Not IsInitializing Then
            Dim Index As Short = Check14.GetIndex(eventSender)
            Call HELP_Output(Check14(Index).Text, Label1)
        End If
    End Sub

    Private Sub Check14_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Check14.MouseMove
        Dim Index As Short = Check14.GetIndex(eventSender)
        Call HELP_Output(Check14(Index).Text, Label1)
    End Sub

    ''' <summary>
    ''' Check2 and Check4 pass their caption to HELP_Output when the mouse moves over them.
    ''' </summary>
    Private Sub Check2_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Check2.MouseMove
        Dim Index As Short = Check2.GetIndex(eventSender)
        Call HELP_Output(Check2(Index).Text, Label1)
    End Sub

    Private Sub Check3_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check3.CheckStateChanged
        ' Unlike Check1, this handler has no IsInitializing test. Checking a box fills empty
        ' boxes with layers 1 to Nlayer and moves focus to its first-layer box, and any other
        ' state clears both boxes.
        Dim Index As Short = Check3.GetIndex(eventSender)
        If Me.Check3(Index).CheckState = CheckState.Checked Then
            If Len(Me.Text3(Index).Text) = 0 Then Me.Text3(Index).Text = 1
            If Len(Me.Text4(Index).Text) = 0 Then Me.Text4(Index).Text = Nlayer
            If Me.Text3(Index).Visible Then Me.Text3(Index).Focus()
        Else
            Me.Text3(Index).Text = ""
            Me.Text4(Index).Text = ""
        End If
    End Sub


    Private Sub Check4_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Check4.MouseMove
        Dim Index As Short = Check4.GetIndex(eventSender)
        Call HELP_Output(Check4(Index).Text, Label1)
    End Sub

    ''' <summary>
    ''' This handler has no IsInitializing test. State changes made by ShowSingleOutputs or
    ''' cmdSelectAllWater therefore also call HELP_Output, once for each box whose state changes.
    ''' </summary>
    Private Sub Check5_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check5.CheckStateChanged
        Dim Index As Short = Check5.GetIndex(eventSender)
        Call HELP_Output(Check5(Index).Text, Label1)
    End Sub

    Private Sub Check5_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Check5.MouseMove
        Dim Index As Short = Check5.GetIndex(eventSender)
        Call HELP_Output(Check5(Index).Text, Label1)
    End Sub

    Private Sub Check6_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check6.CheckStateChanged
        Dim Index As Short = Check6.GetIndex(eventSender)
        Call HELP_Output(Check6(Index).Text, Label1)
    End Sub

    Private Sub Check6_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Check6.MouseMove
        Dim Index As Short = Check6.GetIndex(eventSender)
        Call HELP_Output(Check6(Index).Text, Label1)
    End Sub

    Private Sub Check7_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check7.CheckStateChanged
        Dim Index As Short = Check7.GetIndex(eventSender)
        Call HELP_Output(Check7(Index).Text, Label1)
    End Sub

    Private Sub Check7_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Check7.MouseMove
        Dim Index As Short = Check7.GetIndex(eventSender)
        Call HELP_Output(Check7(Index).Text, Label1)
    End Sub

    ''' <summary>
    ''' Behaves like Check5. Check8 and Check9 are updated together in ShowSingleOutputs, so one
    ''' pass there can call HELP_Output for both.
    ''' </summary>
    Private Sub Check8_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check8.CheckStateChanged
        Dim Index As Short = Check8.GetIndex(eventSender)
        Call HELP_Output(Check8(Index).Text, Label1)
    End Sub

    Private Sub Check8_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Check8.MouseMove
        Dim Index As Short = Check8.GetIndex(eventSender)
        Call HELP_Output(Check8(Index).Text, Label1)
    End Sub

    Private Sub Check9_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check9.CheckStateChanged
        Dim Index As Short = Check9.GetIndex(eventSender)
        Call HELP_Output(Check9(Index).Text, Label1)
    End Sub

    Private Sub Check9_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Check9.MouseMove
        Dim Index As Short = Check9.GetIndex(eventSender)
        Call HELP_Output(Check9(Index).Text, Label1)
    End Sub

    ''' <summary>
    ''' Fills lblFirst and lblLast the same way Check1 fills its boxes. It has no IsInitializing
    ''' test and does not move focus.
    ''' </summary>
    Private Sub chkParameters_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkParameters.CheckStateChanged
        Dim Index As Short = chkParameters.GetIndex(eventSender)
        If chkParameters(Index).CheckState = CheckState.Checked Then
            If Len(lblFirst(Index).Text) = 0 Then lblFirst(Index).Text = 1
            If Len(lblLast(Index).Text) = 0 Then lblLast(Index).Text = Nlayer
        Else
            lblFirst(Index).Text = ""
            lblLast(Index).Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Hides rather than closes, so the form instance and the states of its controls remain for the
    ''' next time it is shown. Nothing is written back to the output tables here.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Sets every enabled Check14 box, and the enabled Check11 boxes from index 4 upward, to one
    ''' state. Each change fires that group's CheckStateChanged handler, which calls HELP_Output
    ''' unless IsInitializing is true.
    ''' </summary>
    Private Sub cmdSelectAllSolute_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSelectAllSolute.Click
        Dim Index As Short = cmdSelectAllSolute.GetIndex(eventSender)
        Dim I As Short
        Dim value As CheckState

        ' Button 0 selects all, and any other index clears all.
        If Index = 0 Then value = CheckState.Checked Else value = CheckState.Unchecked

        For I = Check14.LBound To Check14.UBound
            If Check14(I).Enabled Then Check14(I).CheckState = value
        Next I

        ' Starting at 4 leaves Check11(0) to Check11(3) out of both select all and clear all.
        ' Disabled boxes anywhere keep their state too.
        For I = 4 To Check11.UBound
            If Check11(I).Enabled Then Check11(I).CheckState = value
        Next I
    End Sub

    ''' <summary>
    ''' Applies one state to the enabled boxes of Check4, Check2, Check5, Check6, Check7, Check8 and
    ''' Check9, in that order. The layered groups Check1 and Check3 are not touched. Index 0 selects
    ''' and any other index clears, as in cmdSelectAllSolute.
    ''' </summary>
    Private Sub cmdSelectAllWater_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSelectAllWater.Click
        Dim Index As Short = cmdSelectAllWater.GetIndex(eventSender)
        Dim I As Short
        Dim value As CheckState

        If Index = 0 Then value = CheckState.Checked Else value = CheckState.Unchecked

        For I = Check4.LBound To Check4.UBound
            If Check4(I).Enabled Then Check4(I).CheckState = value
        Next I

        For I = Check2.LBound To Check2.UBound
            ' Check2(1) is skipped, so it keeps its current state under both select all and clear
            ' all.
            If I <> 1 Then
                If Check2(I).Enabled Then Check2(I).CheckState = value
            End If
        Next I

        ' Changing Check5 through Check9 fires their handlers, each of which calls HELP_Output
        ' with no IsInitializing test, once per box whose state actually changes.
        For I = Check5.LBound To Check5.UBound
            If Check5(I).Enabled Then Check5(I).CheckState = value
        Next I

        For I = Check6.LBound To Check6.UBound
            If Check6(I).Enabled Then Check6(I).CheckState = value
        Next I

        For I = Check7.LBound To Check7.UBound
            If Check7(I).Enabled Then Check7(I).CheckState = value
        Next I

        For I = Check8.LBound To Check8.UBound
            If Check8(I).Enabled Then Check8(I).CheckState = value
        Next I

        For I = Check9.LBound To Check9.UBound
            If Check9(I).Enabled Then Check9(I).CheckState = value
        Next I

    End Sub

End Class
