' Refreshes the main form's monitor panel for channel SelCh. It reads the status words MonSTATUS1,
' MonSTATUS2, MonOPUSE and MonSETTYPE, the live values and the settings table SetData. First, bits
' &H1000 and &H2000 of MonSTATUS2 choose one of three layouts, which fills the PV, SV, MV and time
' texts and sizes the bar graphs. Then the MV2, CT, event, AT, output, EI and REM indicators are
' set in turn, each from its own bits. Later blocks can override visibility set earlier, so their
' order matters. When datachangeflg is set, the dependent displays are redrawn once and the flag
' is cleared.
Partial Class MainDisp
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every value is read for SelCh, except in the final redraw, which also uses SelCh2. A runtime
    ''' error in any statement skips only that statement (see lbl01), so a bad value leaves one
    ''' control unchanged rather than stopping the refresh.
    ''' </summary>
    Private Sub CHParaSet()
        ' Four parallel tables of SetData rows, one entry per slot j from 0 to 4. Slots are 8 rows
        ' apart, and slot j's rows are AdrNo(j), AdrNo(j)+1, +3 and +4. They are read only when
        ' row 88 of the channel is nonzero, to pick the slot that decides the AT/AR label.
        Dim AdrNo() As Short = {318, 326, 334, 342, 350}
        Dim dataNo() As Short = {319, 327, 335, 343, 351}
        Dim resNo() As Short = {321, 329, 337, 345, 353}
        Dim srcNo() As Short = {322, 330, 338, 346, 354}
        ' RET is never reset, so on each call it counts up from the Integer default of 0. It is
        ' used only in the layout where bit &H1000 of MonSTATUS2 is clear.
        Dim RET As Integer
        ' pv and sv hold the shown PV and SV texts multiplied by 10 to the power DecimalPoint.
        ' This makes a decimal text a whole number before the difference is divided by row 97.
        Dim pv As Integer
        Dim sv As Integer
        Dim sub_sv As Integer
        Dim subans As Integer
        Dim UANo As Integer
        Dim UANo2 As Integer
        ' Dataaddr, ATAdrno, UANo and UANo2 hold the address, data, resNo and srcNo rows of the
        ' slot chosen in the row-88 branch.
        Dim ATAdrno As Integer
        Dim Dataaddr As Integer

        ' On any runtime error, control jumps to lbl01, whose Resume Next continues at the
        ' statement after the failing one. For example, a ProgressBar.Value outside the bar's
        ' Minimum to Maximum raises an exception, and that bar keeps its old value.
        On Error GoTo lbl01
        ' Bit &H200 of MonSTATUS1 colours Lbl_UP and bit &H400 colours Lbl_DOWN; either one
        ' replaces the PV with dashes. &H200 is tested first, so with both set only Lbl_UP
        ' changes, and neither branch resets the other label. The deviation bars below test the
        ' same bits before parsing Lbl_PV, so they never read the dashes.
        If (MonSTATUS1(SelCh) And &H200) = &H200 Then
            Lbl_PV.Text = "-----"
            Lbl_UP.BackColor = co1
        ElseIf (MonSTATUS1(SelCh) And &H400) = &H400 Then
            Lbl_PV.Text = "-----"
            Lbl_DOWN.BackColor = co2
        Else
            Lbl_PV.Text = MakeTextdata(SelCh, 109)
            Lbl_UP.BackColor = Color.White
            Lbl_DOWN.BackColor = Color.White
        End If

        ' With both &H1000 and &H2000 of MonSTATUS2 set, the running program layout shows SV from
        ' row 112, the step from row 114, the remaining time and MV1. &H1000 without &H2000 gives
        ' the blank program layout of the next branch, and &H1000 clear gives the normal layout.
        If ((MonSTATUS2(SelCh) And &H1000) = &H1000) And _
           ((MonSTATUS2(SelCh) And &H2000) = &H2000) Then

            BtnPROG.BackColor = Color.Olive
            Lbl_MEMO1.Text = "STEP"
            Lbl_TIME2.Visible = True
            Lbl_TIME.Visible = True
            BtnRUN.Text = "RUN/STOP"
            BtnRUN.BackColor = Color.DeepSkyBlue

            ' In this layout SV comes from row 112; the normal layout uses row 1.
            Lbl_SV.Text = MakeTextdata(SelCh, 112)

            Lbl_MEMO.Visible = True
            Lbl_MEMO1.Visible = True
            Lbl_MEMO.Text = MakeTextdata(SelCh, 114)
            Label3.Visible = True
            ' Both arms of the minute split below assign Lbl_TIME.Text again, so this value is
            ' replaced unless that code raises an error.
            Lbl_TIME.Text = Format(MonTIME(SelCh), "00:00")

            ' A zero MonTIME2 selects resource msg018 for Label3 and any other value selects
            ' msg019; the next layout repeats the same choice.
            If MonTIME2(SelCh) = 0 Then
                Label3.Text = My.Resources.msg018
            Else
                Label3.Text = My.Resources.msg019
            End If

            ' MonTIME is split into a quotient and remainder by 60 with the remainder zero-padded
            ' and the first part not padded, e.g. 125 gives "2:05" and 725 gives "12:05"; values
            ' below 60 use the "00:" prefix, e.g. 7 gives "00:07".
            If MonTIME(SelCh) >= 60 Then
                ' ReadTime1 and ReadTime2 are not locals, so the last split stays in them after
                ' this call. For MonTIME 125, \ and Mod give 2 and 5.
                ReadTime1 = MonTIME(SelCh) \ 60
                ReadTime2 = MonTIME(SelCh) Mod 60
                If ReadTime2 < 10 Then

                    Lbl_TIME.Text = Format(ReadTime1, "") & ":0" & Format(ReadTime2, "")
                Else

                    Lbl_TIME.Text = Format(ReadTime1, "") & ":" & Format(ReadTime2, "")
                End If
            Else
                If MonTIME(SelCh) < 10 Then
                    Lbl_TIME.Text = "00:0" & Format(MonTIME(SelCh), "")
                Else
                    Lbl_TIME.Text = "00:" & Format(MonTIME(SelCh), "")
                End If
            End If

            ' MonMV1 is in tenths: 523 is shown as "52.3", and a negative value keeps its sign, so
            ' -15 gives "-1.5".
            Lbl_MV1.Text = Format(MonMV1(SelCh) / 10, "0.0")

            ' Row 96 chooses the bar source. A value of 3 on an ACx15A unit of version 2 or later
            ' draws ProgressBar1 from Monbar_graph, 1 draws the deviation bars in GroupBox6, 0
            ' draws ProgressBar1 from MV1, and any other value hides them all. Because the ACx15A
            ' test comes first, a row 96 of 3 on any other unit falls through to the hidden case.
            If (ACx15A(SelCh) = 1) And (ACx_Version(SelCh) >= 2) And _
               (SetData(SelCh, 96) = 3) Then
                ProgressBar1.Visible = True
                Lbl_MV1_2.Visible = True
                Lbl_MV1_3.Visible = True
                Lbl_MV1_4.Visible = True
                GroupBox6.Visible = False
                ' The clamp tests the text of row 359, while the bar length comes from
                ' Monbar_graph. Text at or above 100 pins the bar at 105, and text at or below 0
                ' pins it at 5, the bar's zero offset.
                Dim svText As String = MakeTextdata(SelCh, 359)
                Dim svval As Double = Val(svText)
                If 100 <= svval Then
                    ProgressBar1.Value = 105
                ElseIf 0 >= svval Then
                    ProgressBar1.Value = 5
                Else
                    ' Monbar_graph is divided by 10 and shifted by 5: 456 gives 50.6, which
                    ' becomes 51 when converted to the Integer Value (halves go to the even
                    ' integer).
                    ProgressBar1.Value = (Monbar_graph(SelCh) / 10) + 5
                End If

            ElseIf SetData(SelCh, 96) = 1 Then
                ProgressBar1.Visible = False
                Lbl_MV1_2.Visible = False
                Lbl_MV1_3.Visible = False
                Lbl_MV1_4.Visible = False
                GroupBox6.Visible = True

                If (MonSTATUS1(SelCh) And &H200) = &H200 Then
                    ProgressBar3.Value = 0
                    ProgressBar4.Value = 110
                ElseIf (MonSTATUS1(SelCh) And &H400) = &H400 Then
                    ProgressBar3.Value = 110
                    ProgressBar4.Value = 0
                Else

                    ' DecimalPoint is a single value, not indexed by SelCh. With DecimalPoint 1,
                    ' PV "25.3" and SV "24.8" become 253 and 248, and any value of 4 or more
                    ' scales by 10000.
                    Select Case DecimalPoint
                        Case 0
                            pv = Val(Lbl_PV.Text)
                            sv = Val(Lbl_SV.Text)
                        Case 1
                            pv = Val(Lbl_PV.Text) * 10
                            sv = Val(Lbl_SV.Text) * 10
                        Case 2
                            pv = Val(Lbl_PV.Text) * 100
                            sv = Val(Lbl_SV.Text) * 100
                        Case 3
                            pv = Val(Lbl_PV.Text) * 1000
                            sv = Val(Lbl_SV.Text) * 1000
                        Case Else
                            pv = Val(Lbl_PV.Text) * 10000
                            sv = Val(Lbl_SV.Text) * 10000
                    End Select

                    sub_sv = pv - sv
                    ' The difference is counted in steps of row 97 and truncated toward zero: 253
                    ' - 248 = 5 with row 97 of 2 gives 2.5 and subans 2. If row 97 is 0, the
                    ' Double result is infinite or NaN and the Integer assignment overflows. lbl01
                    ' then skips it, subans keeps its initial 0, and both bars show the centre
                    ' value.
                    subans = Fix(sub_sv / SetData(SelCh, 97))

                    ' A deviation beyond 10 steps either way pins one bar at 110 and empties the
                    ' other. Within range each step adds 10, so 2 steps above SV gives
                    ' ProgressBar4 30 and 2 steps below gives ProgressBar3 30.
                    If subans > 10 Then
                        ProgressBar3.Value = 0
                        ProgressBar4.Value = 110
                    ElseIf subans < -10 Then
                        ProgressBar3.Value = 110
                        ProgressBar4.Value = 0
                    Else
                        ' Zero deviation puts both bars at the base value 10, not at zero.
                        If subans = 0 Then
                            ProgressBar3.Value = 10
                            ProgressBar4.Value = 10
                        ElseIf subans < 0 Then
                            ProgressBar4.Value = 0
                            ' The sign is dropped before scaling, so -3 steps becomes 30 and the
                            ' bar becomes 40.
                            subans = subans * (-1) * 10
                            ProgressBar3.Value = subans + 10
                        Else
                            ProgressBar3.Value = 0
                            ProgressBar4.Value = (subans * 10) + 10
                        End If
                    End If
                End If

            ElseIf SetData(SelCh, 96) = 0 Then
                ProgressBar1.Visible = True
                Lbl_MV1_2.Visible = True
                Lbl_MV1_3.Visible = True
                Lbl_MV1_4.Visible = True
                GroupBox6.Visible = False
                If (MonSETTYPE(SelCh) And &H10) = &H10 Then
                    If 100 < Val(Lbl_MV1.Text) Then
                        ProgressBar1.Value = 110
                    ElseIf 0 > Val(Lbl_MV1.Text) Then
                        ProgressBar1.Value = 5
                    Else
                        ' Here Lbl_MV1 holds MonMV1 / 10, so the clamp and the formula see the
                        ' same value: 523 gives 52.3 + 5, a bar of 57.
                        ProgressBar1.Value = (MonMV1(SelCh) / 10) + 5
                    End If
                Else
                    If 100 <= Val(Lbl_MV1.Text) Then
                        ProgressBar1.Value = 110
                    ElseIf 0 >= Val(Lbl_MV1.Text) Then
                        ProgressBar1.Value = 5
                    Else
                        ProgressBar1.Value = (MonMV1(SelCh) / 10) + 5
                    End If
                End If

            Else
                ProgressBar1.Visible = False
                Lbl_MV1_2.Visible = False
                Lbl_MV1_3.Visible = False
                Lbl_MV1_4.Visible = False
                GroupBox6.Visible = False
            End If
            Lbl_WAIT.Visible = True
            ' Lbl_WAIT is shown only in the two program layouts. Bit &H4000 of MonSTATUS2 colours
            ' it here, while the blank program layout leaves its colour as it was last set.
            If (MonSTATUS2(SelCh) And &H4000) = &H4000 Then
                Lbl_WAIT.BackColor = co16
            Else
                Lbl_WAIT.BackColor = Color.White
            End If

        ElseIf ((MonSTATUS2(SelCh) And &H1000) = &H1000) And Not _
                ((MonSTATUS2(SelCh) And &H2000) = &H2000) Then

            ' With &H1000 set and &H2000 clear, the program layout shows blank SV, time and MV
            ' texts and hides ProgressBar1 and GroupBox6, leaving their bar values untouched.
            ' Lbl_MEMO is shown but emptied.
            BtnPROG.BackColor = Color.Olive
            Lbl_MEMO.Text = ""
            Lbl_MEMO1.Text = "STEP"
            Lbl_TIME2.Visible = True
            Lbl_TIME.Visible = True
            BtnRUN.Text = "RUN/STOP"
            BtnRUN.BackColor = Color.Transparent
            Lbl_SV.Text = ""
            Lbl_MEMO.Visible = True
            Lbl_MEMO1.Visible = True
            Lbl_TIME.Text = ""
            Lbl_MV1.Text = ""
            GroupBox6.Visible = False
            ProgressBar1.Visible = False
            Lbl_MV1_2.Visible = False
            Lbl_MV1_3.Visible = False
            Lbl_MV1_4.Visible = False
            Label3.Visible = True
            If MonTIME2(SelCh) = 0 Then
                Label3.Text = My.Resources.msg018
            Else
                Label3.Text = My.Resources.msg019
            End If
            Lbl_WAIT.Visible = True
        Else
            ' The normal layout is reached only when bit &H1000 of MonSTATUS2 is clear. The time
            ' and Label3 are hidden and BtnRUN reads OUT/OFF.
            BtnPROG.BackColor = Color.Transparent
            Lbl_TIME2.Visible = False
            Lbl_MEMO1.Text = "MEMO"
            BtnRUN.Text = "OUT/OFF"

            If (MonSTATUS2(SelCh) And &H1000) = &H1000 Then
                Lbl_MEMO.Visible = True
                Lbl_MEMO1.Visible = True
                Lbl_MEMO.Text = MakeTextdata(SelCh, 114)
            Else

                ' Lbl_MEMO is shown only when row 76 is 0 and at least one of rows 40 to 43 equals
                ' 1. For example, rows 40 to 43 of 0, 1, 0, 1 give RET 2 and the memo shows row
                ' 114. With row 76 nonzero, RET stays 0 and the memo is hidden.
                If SetData(SelCh, 76) = 0 Then
                    If SetData(SelCh, 40) = 1 Then RET = RET + 1
                    If SetData(SelCh, 41) = 1 Then RET = RET + 1
                    If SetData(SelCh, 42) = 1 Then RET = RET + 1
                    If SetData(SelCh, 43) = 1 Then RET = RET + 1
                End If

                If RET = 0 Then
                    Lbl_MEMO.Visible = False
                    Lbl_MEMO1.Visible = False
                Else
                    Lbl_MEMO.Visible = True
                    Lbl_MEMO1.Visible = True
                    Lbl_MEMO.Text = MakeTextdata(SelCh, 114)
                End If
            End If
            Lbl_TIME.Visible = False
            Label3.Visible = False
            Lbl_TIME.Text = ""
            ' Bit &H800 of MonSTATUS1 is the output-off state. SV reads OFF, MV is blank and
            ' BtnRUN turns LawnGreen. ProgressBar1 and GroupBox6 are hidden, and all four bar
            ' values are zeroed.
            If (MonSTATUS1(SelCh) And &H800) = &H800 Then
                Lbl_MV1.Text = ""
                Lbl_SV.Text = "OFF"
                BtnRUN.BackColor = Color.LawnGreen

                GroupBox6.Visible = False
                ProgressBar1.Visible = False
                Lbl_MV1_2.Visible = False
                Lbl_MV1_3.Visible = False
                Lbl_MV1_4.Visible = False

                ProgressBar1.Value = 0
                ProgressBar2.Value = 0
                ProgressBar3.Value = 0
                ProgressBar4.Value = 0
            Else
                If (MonSTATUS2(SelCh) And &H1000) = &H1000 Then
                    Lbl_SV.Text = MakeTextdata(SelCh, 112)
                Else
                    ' In the normal layout SV comes from row 1 and MV1 from the text of row 110,
                    ' whereas the program layout formats MonMV1 directly.
                    Lbl_SV.Text = MakeTextdata(SelCh, 1)
                End If

                BtnRUN.BackColor = Color.Transparent
                Lbl_MV1.Text = MakeTextdata(SelCh, 110)
                ' This bar selection repeats the program layout's logic, so the two copies have to
                ' be changed together. In the row-96 = 0 case, the clamp here tests the row-110
                ' text while the bar grows from MonMV1.
                If (ACx15A(SelCh) = 1) And (ACx_Version(SelCh) >= 2) And _
                    (SetData(SelCh, 96) = 3) Then
                    ProgressBar1.Visible = True
                    Lbl_MV1_2.Visible = True
                    Lbl_MV1_3.Visible = True
                    Lbl_MV1_4.Visible = True
                    GroupBox6.Visible = False
                    Dim svText As String = MakeTextdata(SelCh, 359)
                    Dim svval As Double = Val(svText)
                    If 100 <= svval Then
                        ProgressBar1.Value = 105
                    ElseIf 0 >= svval Then
                        ProgressBar1.Value = 5
                    Else
                        ProgressBar1.Value = (Monbar_graph(SelCh) / 10) + 5
                    End If
                ElseIf SetData(SelCh, 96) = 1 Then
                    ProgressBar1.Visible = False
                    Lbl_MV1_2.Visible = False
                    Lbl_MV1_3.Visible = False
                    Lbl_MV1_4.Visible = False
                    GroupBox6.Visible = True
                    If (MonSTATUS1(SelCh) And &H200) = &H200 Then
                        ProgressBar3.Value = 0
                        ProgressBar4.Value = 110
                    ElseIf (MonSTATUS1(SelCh) And &H400) = &H400 Then
                        ProgressBar3.Value = 110
                        ProgressBar4.Value = 0
                    Else

                        ' Here Lbl_SV holds row 1, set just above, so the deviation is measured
                        ' against that value.
                        Select Case DecimalPoint
                            Case 0
                                pv = Val(Lbl_PV.Text)
                                sv = Val(Lbl_SV.Text)
                            Case 1
                                pv = Val(Lbl_PV.Text) * 10
                                sv = Val(Lbl_SV.Text) * 10
                            Case 2
                                pv = Val(Lbl_PV.Text) * 100
                                sv = Val(Lbl_SV.Text) * 100
                            Case 3
                                pv = Val(Lbl_PV.Text) * 1000
                                sv = Val(Lbl_SV.Text) * 1000
                            Case Else
                                pv = Val(Lbl_PV.Text) * 10000
                                sv = Val(Lbl_SV.Text) * 10000
                        End Select
                        sub_sv = pv - sv
                        subans = Fix(sub_sv / SetData(SelCh, 97))

                        If subans > 10 Then
                            ProgressBar3.Value = 0
                            ProgressBar4.Value = 110
                        ElseIf subans < -10 Then
                            ProgressBar3.Value = 110
                            ProgressBar4.Value = 0
                        Else
                            If subans = 0 Then
                                ProgressBar3.Value = 10
                                ProgressBar4.Value = 10
                            ElseIf subans < 0 Then
                                ProgressBar4.Value = 0
                                subans = subans * (-1) * 10
                                ProgressBar3.Value = subans + 10
                            Else
                                ProgressBar3.Value = 0
                                ProgressBar4.Value = (subans * 10) + 10
                            End If
                        End If
                    End If

                ElseIf SetData(SelCh, 96) = 0 Then
                    ProgressBar1.Visible = True
                    Lbl_MV1_2.Visible = True
                    Lbl_MV1_3.Visible = True
                    Lbl_MV1_4.Visible = True
                    GroupBox6.Visible = False
                    If (MonSETTYPE(SelCh) And &H10) = &H10 Then
                        If 100 < Val(Lbl_MV1.Text) Then
                            ProgressBar1.Value = 110
                        ElseIf 0 > Val(Lbl_MV1.Text) Then
                            ProgressBar1.Value = 5
                        Else
                            ProgressBar1.Value = (MonMV1(SelCh) / 10) + 5
                        End If
                    Else
                        If 100 <= Val(Lbl_MV1.Text) Then
                            ProgressBar1.Value = 110
                        ElseIf 0 >= Val(Lbl_MV1.Text) Then
                            ProgressBar1.Value = 5
                        Else
                            ProgressBar1.Value = (MonMV1(SelCh) / 10) + 5
                        End If
                    End If
                Else
                    ProgressBar1.Visible = False
                    Lbl_MV1_2.Visible = False
                    Lbl_MV1_3.Visible = False
                    Lbl_MV1_4.Visible = False
                    GroupBox6.Visible = False
                End If
            End If
            ' In the normal layout Lbl_WAIT is hidden, whatever bit &H4000 says.
            Lbl_WAIT.Visible = False
        End If
        ' The MV2 display exists only when ACx15A is 0 and bit &H100 of MonOPUSE is set. Otherwise
        ' every MV2 control is hidden, its text emptied and its bar zeroed.
        If ACx15A(SelCh) = 0 Then
            If (MonOPUSE(SelCh) And &H100) = &H100 Then
                ' In the output-off state the MV2 caption stays visible with a blank value, and
                ' the bar is hidden.
                If (MonSTATUS1(SelCh) And &H800) = &H800 Then
                    Lbl_MV2.Visible = True
                    Label4.Visible = True
                    Lbl_MV2_1.Visible = True
                    Lbl_MV2_2.Visible = False
                    Lbl_MV2_3.Visible = False
                    Lbl_MV2_4.Visible = False
                    ProgressBar2.Visible = False
                    Lbl_MV2.Text = ""

                    ProgressBar2.Value = 0
                Else
                    Lbl_MV2.Visible = True
                    Label4.Visible = True
                    Lbl_MV2_1.Visible = True
                    Lbl_MV2_2.Visible = True
                    Lbl_MV2_3.Visible = True
                    Lbl_MV2_4.Visible = True
                    ProgressBar2.Visible = True

                    ' MV2 follows the same three layouts: the running program and normal layouts
                    ' show row 111, and the blank program layout empties it. MV2_Data keeps the
                    ' parsed value per channel, and the clamps test that value.
                    If (MonSTATUS2(SelCh) And &H1000) = &H1000 Then
                        If (MonSTATUS2(SelCh) And &H2000) = &H2000 Then
                            Lbl_MV2.Text = MakeTextdata(SelCh, 111)
                            MV2_Data(SelCh) = Val(Lbl_MV2.Text)
                            ' Bit &H40 of MonSETTYPE plays the part that &H10 plays for MV1. With
                            ' it set, a value of exactly 100 or 0 is not pinned but goes through
                            ' the formula from MonMV2.
                            If (MonSETTYPE(SelCh) And &H40) = &H40 Then
                                If 100 < MV2_Data(SelCh) Then
                                    ProgressBar2.Value = 110
                                ElseIf 0 > MV2_Data(SelCh) Then
                                    ProgressBar2.Value = 5
                                Else
                                    ProgressBar2.Value = (MonMV2(SelCh) / 10) + 5
                                End If
                            Else
                                If 100 <= MV2_Data(SelCh) Then
                                    ProgressBar2.Value = 110

                                ElseIf 0 >= MV2_Data(SelCh) Then
                                    ProgressBar2.Value = 5
                                Else
                                    ProgressBar2.Value = (MonMV2(SelCh) / 10) + 5
                                End If
                            End If
                        Else
                            Lbl_MV2.Text = ""
                            ProgressBar2.Value = 0
                        End If
                    Else
                        Lbl_MV2.Text = MakeTextdata(SelCh, 111)
                        MV2_Data(SelCh) = Val(Lbl_MV2.Text)
                        If (MonSETTYPE(SelCh) And &H40) = &H40 Then
                            If 100 < MV2_Data(SelCh) Then
                                ProgressBar2.Value = 110
                            ElseIf 0 > MV2_Data(SelCh) Then
                                ProgressBar2.Value = 5
                            Else
                                ProgressBar2.Value = (MonMV2(SelCh) / 10) + 5
                            End If
                        Else
                            If 100 <= MV2_Data(SelCh) Then
                                ProgressBar2.Value = 110
                            ElseIf 0 >= MV2_Data(SelCh) Then
                                ProgressBar2.Value = 5
                            Else
                                ProgressBar2.Value = (MonMV2(SelCh) / 10) + 5
                            End If
                        End If
                    End If
                End If
            Else
                Lbl_MV2.Visible = False
                Label4.Visible = False
                Lbl_MV2_1.Visible = False
                Lbl_MV2_2.Visible = False
                Lbl_MV2_3.Visible = False
                Lbl_MV2_4.Visible = False
                ProgressBar2.Visible = False
                Lbl_MV2.Text = ""
                ProgressBar2.Value = 0
            End If
        Else
            Lbl_MV2.Visible = False
            Label4.Visible = False
            Lbl_MV2_1.Visible = False
            Lbl_MV2_2.Visible = False
            Lbl_MV2_3.Visible = False
            Lbl_MV2_4.Visible = False
            ProgressBar2.Visible = False
            Lbl_MV2.Text = ""
            ProgressBar2.Value = 0
        End If

        ' The CT readouts need bit &H20 of MonOPUSE, and bit &H40 adds the second one. Either way
        ' they appear only when one of rows 44 to 48 equals EI1; CT1 shows row 117 and CT2 shows
        ' row 118.
        If (MonOPUSE(SelCh) And &H20) = &H20 Then
            If (MonOPUSE(SelCh) And &H40) = &H40 Then
                If (SetData(SelCh, 44) = EI1) Or _
                    (SetData(SelCh, 45) = EI1) Or _
                    (SetData(SelCh, 46) = EI1) Or _
                    (SetData(SelCh, 47) = EI1) Or _
                    (SetData(SelCh, 48) = EI1) Then

                    Lbl_CT1.Visible = True
                    Lbl_CT1.Text = MakeTextdata(SelCh, 117)

                    Lbl_CT1_1.Visible = True
                    Lbl_CT1_2.Visible = True

                    Lbl_CT2.Visible = True
                    Lbl_CT2.Text = MakeTextdata(SelCh, 118)

                    Lbl_CT2_1.Visible = True
                    Lbl_CT2_2.Visible = True
                Else
                    Lbl_CT1.Visible = False
                    Lbl_CT2.Visible = False

                    Lbl_CT1_1.Visible = False
                    Lbl_CT1_2.Visible = False
                    Lbl_CT2_1.Visible = False
                    Lbl_CT2_2.Visible = False
                End If
            Else
                If (SetData(SelCh, 44) = EI1) Or _
                    (SetData(SelCh, 45) = EI1) Or _
                    (SetData(SelCh, 46) = EI1) Or _
                    (SetData(SelCh, 47) = EI1) Or _
                    (SetData(SelCh, 48) = EI1) Then

                    Lbl_CT1.Visible = True
                    Lbl_CT1.Text = MakeTextdata(SelCh, 117)

                    Lbl_CT1_1.Visible = True
                    Lbl_CT1_2.Visible = True

                    Lbl_CT2.Visible = False
                    Lbl_CT2.Text = ""

                    Lbl_CT2_1.Visible = False
                    Lbl_CT2_2.Visible = False
                Else
                    Lbl_CT1.Visible = False
                    Lbl_CT2.Visible = False

                    Lbl_CT1_1.Visible = False
                    Lbl_CT1_2.Visible = False
                    Lbl_CT2_1.Visible = False
                    Lbl_CT2_2.Visible = False
                End If
            End If
        Else
            Lbl_CT1.Visible = False
            Lbl_CT2.Visible = False

            Lbl_CT1_1.Visible = False
            Lbl_CT1_2.Visible = False
            Lbl_CT2_1.Visible = False
            Lbl_CT2_2.Visible = False
        End If

        ' EVT1 is always visible. EVT2 to EVT5 are shown by bits &H2, &H4, &H8 and &H10 of
        ' MonOPUSE and lit by bits &H8, &H10, &H20 and &H40 of MonSTATUS1, each in its own colour
        ' co8 to co11.
        If (MonSTATUS1(SelCh) And &H4) = &H4 Then
            Lbl_EVT1.BackColor = co7
        Else
            Lbl_EVT1.BackColor = Color.White
        End If

        ' On an ACx15A unit, EVT2 and EVT3 are hidden without resetting their colours. EVT4 and
        ' EVT5 do not depend on ACx15A.
        If ACx15A(SelCh) = 0 Then
            If (MonOPUSE(SelCh) And &H2) = &H2 Then
                Lbl_EVT2.Visible = True
                If (MonSTATUS1(SelCh) And &H8) = &H8 Then
                    Lbl_EVT2.BackColor = co8
                Else
                    Lbl_EVT2.BackColor = Color.White
                End If
            Else
                Lbl_EVT2.Visible = False
                Lbl_EVT2.BackColor = Color.White
            End If

            If (MonOPUSE(SelCh) And &H4) = &H4 Then
                Lbl_EVT3.Visible = True
                If (MonSTATUS1(SelCh) And &H10) = &H10 Then
                    Lbl_EVT3.BackColor = co9
                Else
                    Lbl_EVT3.BackColor = Color.White
                End If
            Else
                Lbl_EVT3.Visible = False
                Lbl_EVT3.BackColor = Color.White
            End If
        Else
            Lbl_EVT2.Visible = False
            Lbl_EVT3.Visible = False
        End If
        If (MonOPUSE(SelCh) And &H8) = &H8 Then
            Lbl_EVT4.Visible = True
            If (MonSTATUS1(SelCh) And &H20) = &H20 Then
                Lbl_EVT4.BackColor = co10
            Else
                Lbl_EVT4.BackColor = Color.White
            End If
        Else
            Lbl_EVT4.Visible = False
            Lbl_EVT4.BackColor = Color.White
        End If

        If (MonOPUSE(SelCh) And &H10) = &H10 Then
            Lbl_EVT5.Visible = True
            If (MonSTATUS1(SelCh) And &H40) = &H40 Then
                Lbl_EVT5.BackColor = co11
            Else
                Lbl_EVT5.BackColor = Color.White
            End If
        Else
            Lbl_EVT5.Visible = False
            Lbl_EVT5.BackColor = Color.White
        End If

        ' Bit &H2000 of MonSTATUS1 colours the AT label and button, except when Demoflg is set.
        If (MonSTATUS1(SelCh) And &H2000) = &H2000 Then
            If Demoflg = False Then
                Lbl_AT.BackColor = co12
                BtnAT.BackColor = co12
            Else
                Lbl_AT.BackColor = Color.White
                BtnAT.BackColor = Color.Transparent
            End If

        Else
            Lbl_AT.BackColor = Color.White
            BtnAT.BackColor = Color.Transparent
        End If

        '2016.04.22 AT種別非表示機能追加 
        If SetData(SelCh, 88) = 0 Then
            ' With row 88 at 0, rows 319, 321 and 322 choose the label, and row 319 of 0 hides it.
            ' Otherwise, 321 and 322 both nonzero give "AT", 321 of 0 gives "AR" whatever 322 is,
            ' and 321 nonzero with 322 of 0 hides it. When bit &H1000 of MonSTATUS2 is set, the
            ' label is shown only if &H2000 is set too.
            If SetData(SelCh, 319) = 0 Then
                Lbl_AT.Visible = False
                Lbl_AT.Text = ""
                BtnAT.Visible = False
                BtnAT.Text = ""
                LblAT.Visible = False
            Else
                ' The four conditions on rows 321 and 322 cover every combination of zero and
                ' nonzero, so exactly one branch runs.
                If SetData(SelCh, 321) <> 0 And SetData(SelCh, 322) <> 0 Then '処理①
                    If (MonSTATUS2(SelCh) And &H1000) = &H1000 Then
                        If (MonSTATUS2(SelCh) And &H2000) = &H2000 Then
                            Lbl_AT.Visible = True
                            Lbl_AT.Text = "AT"
                            BtnAT.Visible = True
                            BtnAT.Text = "AT"
                            LblAT.Visible = True
                        Else
                            Lbl_AT.Visible = False
                            Lbl_AT.Text = ""
                            BtnAT.Visible = False
                            BtnAT.Text = ""
                            LblAT.Visible = False
                        End If
                    Else
                        If SetData(SelCh, 319) <> 0 Then
                            Lbl_AT.Visible = True
                            Lbl_AT.Text = "AT"
                            BtnAT.Visible = True
                            BtnAT.Text = "AT"
                            LblAT.Visible = True
                        Else
                            Lbl_AT.Visible = False
                            Lbl_AT.Text = ""
                            BtnAT.Visible = False
                            BtnAT.Text = ""
                            LblAT.Visible = False
                        End If
                    End If
                ElseIf SetData(SelCh, 321) = 0 And SetData(SelCh, 322) <> 0 Then '処理②
                    If (MonSTATUS2(SelCh) And &H1000) = &H1000 Then
                        If (MonSTATUS2(SelCh) And &H2000) = &H2000 Then
                            Lbl_AT.Visible = True
                            Lbl_AT.Text = "AR"
                            BtnAT.Visible = True
                            BtnAT.Text = "AR"
                            LblAT.Visible = True
                        Else
                            Lbl_AT.Visible = False
                            Lbl_AT.Text = ""
                            BtnAT.Visible = False
                            BtnAT.Text = ""
                            LblAT.Visible = False
                        End If
                    Else
                        If SetData(SelCh, 319) <> 0 Then
                            Lbl_AT.Visible = True
                            Lbl_AT.Text = "AR"
                            BtnAT.Visible = True
                            BtnAT.Text = "AR"
                            LblAT.Visible = True
                        Else
                            Lbl_AT.Visible = False
                            Lbl_AT.Text = ""
                            BtnAT.Visible = False
                            BtnAT.Text = ""
                            LblAT.Visible = False
                        End If
                    End If
                ElseIf SetData(SelCh, 321) = 0 And SetData(SelCh, 322) = 0 Then '処理③
                    If (MonSTATUS2(SelCh) And &H1000) = &H1000 Then
                        If (MonSTATUS2(SelCh) And &H2000) = &H2000 Then
                            Lbl_AT.Visible = True
                            Lbl_AT.Text = "AR"
                            BtnAT.Visible = True
                            BtnAT.Text = "AR"
                            LblAT.Visible = True
                        Else
                            Lbl_AT.Visible = False
                            Lbl_AT.Text = ""
                            BtnAT.Visible = False
                            BtnAT.Text = ""
                            LblAT.Visible = False
                        End If
                    Else
                        If SetData(SelCh, 319) <> 0 Then
                            Lbl_AT.Visible = True
                            Lbl_AT.Text = "AR"
                            BtnAT.Visible = True
                            BtnAT.Text = "AR"
                            LblAT.Visible = True
                        Else
                            Lbl_AT.Visible = False
                            Lbl_AT.Text = ""
                            BtnAT.Visible = False
                            BtnAT.Text = ""
                            LblAT.Visible = False
                        End If
                    End If
                ElseIf SetData(SelCh, 321) <> 0 And SetData(SelCh, 322) = 0 Then '処理④
                    Lbl_AT.Visible = False
                    Lbl_AT.Text = ""
                    BtnAT.Visible = False
                    BtnAT.Text = ""
                    LblAT.Visible = False
                End If
            End If
        Else '処理⑤
            ' Slot choice starts at slot 0 and walks slots 1 to 4 against row 123. Each slot whose
            ' address rises and stays below row 123 is taken. If the current slot is still below
            ' row 123, the next rising slot is taken and ends the walk. With row 123 of 250 and
            ' addresses 100, 200, 300, slot 2 is chosen; with row 123 of 50, slot 0 stays. An
            ' address that does not rise stops the walk.
            Dataaddr = SetData(SelCh, AdrNo(0))
            ATAdrno = SetData(SelCh, dataNo(0))
            UANo = SetData(SelCh, resNo(0))
            UANo2 = SetData(SelCh, srcNo(0))
            For j As Integer = 1 To 4
                If Dataaddr = 0 Then
                    Exit For
                End If
                If SetData(SelCh, 123) > SetData(SelCh, AdrNo(j)) Then
                    If Dataaddr < SetData(SelCh, AdrNo(j)) Then
                        Dataaddr = SetData(SelCh, AdrNo(j))
                        ATAdrno = SetData(SelCh, dataNo(j))
                        UANo = SetData(SelCh, resNo(j))
                        UANo2 = SetData(SelCh, srcNo(j))
                    Else
                        Exit For
                    End If
                ElseIf (SetData(SelCh, 123) > Dataaddr) And (Dataaddr < SetData(SelCh, AdrNo(j))) Then
                    Dataaddr = SetData(SelCh, AdrNo(j))
                    ATAdrno = SetData(SelCh, dataNo(j))
                    UANo = SetData(SelCh, resNo(j))
                    UANo2 = SetData(SelCh, srcNo(j))
                    Exit For
                Else
                    Exit For
                End If
            Next
            ' The chosen slot then stands in for rows 319, 321 and 322 of the row-88 = 0 case. A
            ' zero data row hides the label, and the slot's resNo and srcNo rows choose AT, AR or
            ' hidden by the same table.
            If (ATAdrno = 0) Then
                Lbl_AT.Visible = False
                Lbl_AT.Text = ""
                BtnAT.Visible = False
                BtnAT.Text = ""
                LblAT.Visible = False
            ElseIf UANo <> 0 And UANo2 <> 0 Then
                If (MonSTATUS2(SelCh) And &H1000) = &H1000 Then
                    If (MonSTATUS2(SelCh) And &H2000) = &H2000 Then
                        Lbl_AT.Visible = True
                        Lbl_AT.Text = "AT"
                        BtnAT.Visible = True
                        BtnAT.Text = "AT"
                        LblAT.Visible = True
                    Else
                        Lbl_AT.Visible = False
                        Lbl_AT.Text = ""
                        BtnAT.Visible = False
                        BtnAT.Text = ""
                        LblAT.Visible = False
                    End If
                Else
                    If ATAdrno <> 0 Then
                        Lbl_AT.Visible = True
                        Lbl_AT.Text = "AT"
                        BtnAT.Visible = True
                        BtnAT.Text = "AT"
                        LblAT.Visible = True
                    Else
                        Lbl_AT.Visible = False
                        Lbl_AT.Text = ""
                        BtnAT.Visible = False
                        BtnAT.Text = ""
                        LblAT.Visible = False
                    End If

                End If
            ElseIf UANo = 0 And UANo2 <> 0 Then ' AR表示
                If (MonSTATUS2(SelCh) And &H1000) = &H1000 Then
                    If (MonSTATUS2(SelCh) And &H2000) = &H2000 Then
                        Lbl_AT.Visible = True
                        Lbl_AT.Text = "AR"
                        BtnAT.Visible = True
                        BtnAT.Text = "AR"
                        LblAT.Visible = True
                    Else
                        Lbl_AT.Visible = False
                        Lbl_AT.Text = ""
                        BtnAT.Visible = False
                        BtnAT.Text = ""
                        LblAT.Visible = False
                    End If
                Else
                    If ATAdrno <> 0 Then
                        Lbl_AT.Visible = True
                        Lbl_AT.Text = "AR"
                        BtnAT.Visible = True
                        BtnAT.Text = "AR"
                        LblAT.Visible = True
                    Else
                        Lbl_AT.Visible = False
                        Lbl_AT.Text = ""
                        BtnAT.Visible = False
                        BtnAT.Text = ""
                        LblAT.Visible = False
                    End If

                End If

            ElseIf UANo = 0 And UANo2 = 0 Then ' AR表示
                If (MonSTATUS2(SelCh) And &H1000) = &H1000 Then
                    If (MonSTATUS2(SelCh) And &H2000) = &H2000 Then
                        Lbl_AT.Visible = True
                        Lbl_AT.Text = "AR"
                        BtnAT.Visible = True
                        BtnAT.Text = "AR"
                        LblAT.Visible = True
                    Else
                        Lbl_AT.Visible = False
                        Lbl_AT.Text = ""
                        BtnAT.Visible = False
                        BtnAT.Text = ""
                        LblAT.Visible = False
                    End If
                Else
                    If ATAdrno <> 0 Then
                        Lbl_AT.Visible = True
                        Lbl_AT.Text = "AR"
                        BtnAT.Visible = True
                        BtnAT.Text = "AR"
                        LblAT.Visible = True
                    Else
                        Lbl_AT.Visible = False
                        Lbl_AT.Text = ""
                        BtnAT.Visible = False
                        BtnAT.Text = ""
                        LblAT.Visible = False
                    End If

                End If

            ElseIf UANo <> 0 And UANo2 = 0 Then
                Lbl_AT.Visible = False
                Lbl_AT.Text = ""
                BtnAT.Visible = False
                BtnAT.Text = ""
                LblAT.Visible = False
            End If
        End If

        ' An ACx15A unit relabels the outputs OPEN and CLOSE and always shows the second one.
        ' Otherwise OUT2 is shown only with bit &H100 of MonOPUSE, the same bit that enables MV2.
        If ACx15A(SelCh) = 0 Then
            Lbl_OUT1.Text = "OUT1"
            Lbl_OUT2.Text = "OUT2"
        Else
            Lbl_OUT1.Text = "OPEN"
            Lbl_OUT2.Text = "CLOSE"
        End If

        ' Bits &H1 and &H2 of MonSTATUS1 light OUT1 and OUT2. A hidden OUT2 keeps whatever colour
        ' it last had.
        If (MonSTATUS1(SelCh) And &H1) = &H1 Then
            Lbl_OUT1.BackColor = co13
        Else
            Lbl_OUT1.BackColor = Color.White
        End If

        If ACx15A(SelCh) = 0 Then
            If (MonOPUSE(SelCh) And &H100) = &H100 Then
                Lbl_OUT2.Visible = True
                If (MonSTATUS1(SelCh) And &H2) = &H2 Then
                    Lbl_OUT2.BackColor = co14
                Else
                    Lbl_OUT2.BackColor = Color.White
                End If
            Else
                Lbl_OUT2.Visible = False
            End If
        Else
            Lbl_OUT2.Visible = True
            If (MonSTATUS1(SelCh) And &H2) = &H2 Then
                Lbl_OUT2.BackColor = co14
            Else
                Lbl_OUT2.BackColor = Color.White
            End If
        End If

        ' Bit &H1 of MonOPUSE shows EI1 and EI2, which are lit by bits &H1 and &H2 of MonSTATUS2.
        ' When they are hidden, their colours are left unchanged.
        If (MonOPUSE(SelCh) And &H1) = &H1 Then
            Lbl_EI1.Visible = True
            Lbl_EI2.Visible = True
            If (MonSTATUS2(SelCh) And &H1) = &H1 Then
                Lbl_EI1.BackColor = co3
            Else
                Lbl_EI1.BackColor = Color.White
            End If

            If (MonSTATUS2(SelCh) And &H2) = &H2 Then
                Lbl_EI2.BackColor = co4
            Else
                Lbl_EI2.BackColor = Color.White
            End If
        Else
            Lbl_EI1.Visible = False
            Lbl_EI2.Visible = False
        End If

        ' Bit &H80 of MonOPUSE hides EI3 and EI4. Otherwise the colour from bits &H4 and &H8 of
        ' MonSTATUS2 is set before they are made visible, so they appear with the current colour.
        If (MonOPUSE(SelCh) And &H80) = &H80 Then
            Lbl_EI3.Visible = False
        Else
            If (MonSTATUS2(SelCh) And &H4) = &H4 Then
                Lbl_EI3.BackColor = co5
            Else
                Lbl_EI3.BackColor = Color.White
            End If
            Lbl_EI3.Visible = True
        End If

        If (MonOPUSE(SelCh) And &H80) = &H80 Then
            Lbl_EI4.Visible = False
        Else
            If (MonSTATUS2(SelCh) And &H8) = &H8 Then
                Lbl_EI4.BackColor = co6
            Else
                Lbl_EI4.BackColor = Color.White
            End If
            Lbl_EI4.Visible = True
        End If

        ' Bit &H800 of MonOPUSE shows the REM control, and row 80 of 1 colours its button.
        If (MonOPUSE(SelCh) And &H800) = &H800 Then
            LblREM.Visible = True
            BtnREM.Visible = True
            If SetData(SelCh, 80) = 1 Then
                BtnREM.BackColor = Color.MediumPurple
            Else
                BtnREM.BackColor = Color.Transparent
            End If
        Else
            LblREM.Visible = False
            BtnREM.Visible = False
        End If

        ' Outside program mode with row 99 nonzero, the mode controls are hidden, overriding the
        ' AT and REM visibility set above, so this block has to stay after those blocks. The Else
        ' shows PROG and AUTO but leaves AT and REM as the earlier blocks set them.
        If Not ((MonSTATUS2(SelCh) And &H1000) = &H1000) And _
            SetData(SelCh, 99) <> 0 Then
            LblAT.Visible = False
            BtnAT.Visible = False
            LblPROG.Visible = False
            BtnPROG.Visible = False
            LblAUTO.Visible = False
            BtnAUTO.Visible = False
            LblREM.Visible = False
            BtnREM.Visible = False
        Else
            LblPROG.Visible = True
            BtnPROG.Visible = True
            LblAUTO.Visible = True
            BtnAUTO.Visible = True
        End If

        ' SubDisp_Set.EditRow sets datachangeflg after writing a value, which triggers this full
        ' redraw. Tanei2 and the tab checks use SelCh2, while the other calls use SelCh.
        If datachangeflg Then

            Call Tanei(SelCh)
            Call Tanei2(SelCh2)
            Call ItemDisplay1(SelCh)
            Call ItemDisplay3(SelCh)
            Call Display1()
            ' SubDisp_Set.CHParaSet redraws that window for SelCh3 and clears datachangeflg
            ' itself. The rest of this block still runs because the flag was tested once above.
            Call SubDisp_Set.CHParaSet()
            ' When row 88 of SelCh2 is 0, TabControl4 is hidden and reset to its first page, so it
            ' reopens there.
            If SetData(SelCh2, 88) = 0 Then
                TabControl4.Visible = False
                TabControl4.SelectedIndex = 0
            Else
                TabControl4.Visible = True

            End If
            ' This block shows TabControl5 but never hides it, so a row 76 that goes back to 0
            ' leaves the control as it was.
            If SetData(SelCh2, 76) = 1 Then
                TabControl5.Visible = True
                Call Display2()
            End If
            ' Clearing the flag makes the redraw run once per change instead of on every refresh.
            datachangeflg = False
        End If

        ' Exit Sub keeps the normal path from falling into the error handler.
        Exit Sub
' Resume Next continues with the statement after the one that failed, so one failing assignment
' does not abort the refresh. The error is not reported anywhere.
lbl01:
        Resume Next

    End Sub

End Class
