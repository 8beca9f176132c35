' Draws and controls a trend chart on PictureBox1 for channels 0 to 94, each with up to four lines
' (PV, SV, MV and MV2), and starts and stops the trace and the logging that share one timer.
' TraceSet and LoggingSet reset Xcount, Dotcount and the four restart flags, clear the plot, then
' call Next_time_make and enable TimerChart. Each Paint while tracing maps the current values to
' pixels with the factors ScaleSet keeps, stores the point and redraws every stored segment. The
' scale, interval, X mode, synchro and colour handlers change the shared settings, save them with
' ChartSave and repaint.
Imports ShinkoComm_V100

Partial Public Class MainDisp
    Inherits System.Windows.Forms.Form

#Region "Declarations"
#End Region

#Region "Chart_Paint"
    '---------------------------------------------------------------------------------
    '   機能：チャート描画（ペイント処理）
    '   引数：sender   　：（逆参照用）
    '       　e       　：PaintEventArgs
    '   戻値：なし
    '   機能説明：
    '   備考：
    '---------------------------------------------------------------------------------
    Private Sub PictureBox1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint
        Dim cnt As Integer
        Dim Winscal As Integer
        Dim Winstp As Integer
        Dim Winlp As Integer
        Dim Winhigh As Integer
        Dim m As Integer
        Dim n As Integer
        Dim nn As Integer
        Dim Scallen As Integer

        e.Graphics.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias

        ' Horizontal grid: Chart_Y divisions over the 250-pixel band, measured up from the bottom.
        ' With Chart_Y = 5, Winhigh = 50, Winlp = 200 and Winstp = 50, so lines fall 50, 100, 150
        ' and 200 pixels above the bottom edge. With Chart_Y = 1, Winlp is 0 and the loop draws
        ' nothing. CInt rounds Winhigh while Int truncates Winstp, so with Chart_Y = 6 the lines
        ' sit at 42, 83, 124, 165 and 206.
        Winscal = CInt(Val(Chart_Y))   '目盛数
        Winhigh = CInt(250 / Val(Chart_Y))    '目盛ピッチ
        Winlp = CInt(Int(250 / Val(Chart_Y) * (Val(Chart_Y) - 1)))
        Winstp = CInt(Int(250 / Val(Chart_Y)))

        '水平線の描画

        For m = Winhigh To Winlp Step Winstp
            e.Graphics.DrawLine(Pens.Silver, 0, PictureBox1.Size.Height - m, 700, PictureBox1.Size.Height - m)
        Next
        '縦線の描画
        Scallen = 70
        ' Nine vertical lines, 70 pixels apart (x = 70 to 630), split the 700-pixel width into ten
        ' columns.
        For n = 1 To 9
            e.Graphics.DrawLine(Pens.Silver, n * Scallen, 0, n * Scallen, 250)
        Next

        ' While tracing, each paint first adds the point for the current Dotcount, then redraws
        ' the whole stored history. Otherwise it only redraws what is stored.
        If TraceStartflg Then
            '収集開始時
            For cnt = 0 To 94
                ' Each of the four series below follows the same pattern. A restart flag set by
                ' TraceSet or LoggingSet makes the first pass seed only a start point. Later
                ' passes add an end point and draw.
                If PVCheck(cnt) = 1 Then
                    If restartflg1 = False Then
                        Dt1(cnt) = MakeTextdata(cnt, DataKind.EU_V1) 'ACr1
                        ' Value to pixel, with 0 at the top: above MAXscal it goes to 0, at or
                        ' below MINscal to 247, otherwise (MAXscal - value) / Scaldot_Y capped at
                        ' 247. With a high of 100 and a low of 0, Scaldot_Y is 0.4, so 40 gives
                        ' 150, 101 gives 0 and 0 gives 247.
                        If MAXscal < Dt1(cnt) Then
                            Ydot1 = 0
                        Else
                            If MINscal >= Dt1(cnt) Then
                                ' For PV only, a value at or below the low is drawn at the top
                                ' instead of the bottom when bit 512 of the channel's MonSTATUS1
                                ' is set.
                                If (MonSTATUS1(cnt) And 512) = 512 Then
                                    Ydot1 = 0
                                Else
                                    Ydot1 = 247
                                End If
                            Else
                                Ydot1 = (MAXscal - Dt1(cnt)) / Scaldot_Y
                                If Ydot1 > 247 Then
                                    Ydot1 = 247
                                End If
                            End If
                        End If
                        '点の座標
                        Xcount_X = Xcount * Scaldot_X
                        ' X grows with the sample count: Xcount times Scaldot_X. The new point is
                        ' the end of the segment ending at Dotcount.
                        PVX2(cnt, Dotcount) = Xcount_X
                        PVY2(cnt, Dotcount) = Ydot1

                        '線の描画
                        For nn = 0 To Dotcount
                            ' Segment nn joins the start point stored at nn - 1 to the end point
                            ' at nn, so index 0 only ever serves as a start. A True entry in
                            ' Dotcount_flg1 leaves that segment undrawn.
                            If Not nn = 0 Then
                                If Dotcount_flg1(cnt, nn) = False Then
                                    Using p As New Pen(PVco(cnt))
                                        e.Graphics.DrawLine(p, PVX1(cnt, nn - 1), PVY1(cnt, nn - 1), PVX2(cnt, nn), PVY2(cnt, nn))
                                    End Using
                                End If
                            End If
                        Next
                        ' The same point becomes the start of the next segment, which is why it is
                        ' written to the X1/Y1 arrays only after the loop has used the old ones.
                        PVX1(cnt, Dotcount) = Xcount_X
                        PVY1(cnt, Dotcount) = Ydot1
                    Else
                        '再始動
                        Chart_Old_PV = MakeTextdata(cnt, DataKind.EU_V1) 'rs1
                        Ydot_old_PV = (MAXscal - (Chart_Old_PV)) / Scaldot_Y
                        If Ydot_old_PV >= 247 Then Ydot_old_PV = 247
                        If Ydot_old_PV < 0 Then Ydot_old_PV = 0
                        Xcount_old = Xcount * Scaldot_X
                        PVX1(cnt, Dotcount) = Xcount_old
                        PVY1(cnt, Dotcount) = Ydot_old_PV
                        ' restartflg1 is one flag for all channels. It is cleared by the first
                        ' channel with PV on, so channels after it in the same pass take the
                        ' drawing branch.
                        restartflg1 = False
                    End If
                End If

                If SVCheck(cnt) = 1 Then
                    If restartflg2 = False Then
                        '求点検中は最後のSVを使用
                        If (MonSTATUS2(cnt) And 4096) = 4096 Then      '求点
                            Dt2(cnt) = MakeTextdata(cnt, DataKind.LAST_SV) 'ACr2
                        Else
                            Dt2(cnt) = MakeTextdata(cnt, DataKind.SV) 'ACr2
                        End If

                        If MAXscal < Dt2(cnt) Then
                            Ydot2 = 0
                        Else
                            If MINscal >= Dt2(cnt) Then
                                ' Unlike PV, SV at or below the low always lands at the bottom; no
                                ' status bit is checked. The MV and MV2 series below do the same.
                                Ydot2 = 247
                            Else
                                Ydot2 = (MAXscal - Dt2(cnt)) / Scaldot_Y
                                If Ydot2 > 247 Then
                                    Ydot2 = 247
                                End If
                            End If
                        End If
                        '点の座標
                        Xcount_X = Xcount * Scaldot_X
                        SVX2(cnt, Dotcount) = Xcount_X
                        SVY2(cnt, Dotcount) = Ydot2
                        '----------------------------------------------------------------------------------
                        '線の描画
                        '----------------------------------------------------------------------------------
                        For nn = 0 To Dotcount
                            If Not nn = 0 Then
                                '再始動を除外する
                                If Dotcount_flg2(cnt, nn) = False Then
                                    Using p As New Pen(SVco(cnt))
                                        e.Graphics.DrawLine(p, SVX1(cnt, nn - 1), SVY1(cnt, nn - 1), SVX2(cnt, nn), SVY2(cnt, nn))
                                    End Using
                                End If
                            End If
                        Next

                        SVX1(cnt, Dotcount) = Xcount_X
                        SVY1(cnt, Dotcount) = Ydot2
                    Else
                        '再始動
                        If (MonSTATUS2(cnt) And 4096) = 4096 Then '求点
                            Chart_Old_SV = MakeTextdata(cnt, DataKind.LAST_SV) 'rs2
                        Else
                            Chart_Old_SV = MakeTextdata(cnt, DataKind.SV) 'rs2
                        End If
                        Ydot_old_SV = (MAXscal - (Chart_Old_SV)) / Scaldot_Y
                        If Ydot_old_SV >= 247 Then Ydot_old_SV = 247
                        If Ydot_old_SV < 0 Then Ydot_old_SV = 0

                        Xcount_old = Xcount * Scaldot_X
                        SVX1(cnt, Dotcount) = Xcount_old
                        SVY1(cnt, Dotcount) = Ydot_old_SV
                        restartflg2 = False
                    End If

                End If

                If MVCheck(cnt) = 1 Then
                    If restartflg3 = False Then
                        ' MV takes its value from DataKind.EU_V2 and keeps its start points in
                        ' MVX1/MVY1 and its end points in MVX2/MVY2.
                        Dt3(cnt) = MakeTextdata(cnt, DataKind.EU_V2) 'ACr3

                        If MAXscal < Dt3(cnt) Then
                            Ydot3 = 0
                        Else
                            If MINscal >= Dt3(cnt) Then
                                Ydot3 = 247
                            Else
                                Ydot3 = (MAXscal - Dt3(cnt)) / Scaldot_Y
                                If Ydot3 > 247 Then
                                    Ydot3 = 247
                                End If
                            End If
                        End If
                        '点の座標
                        Xcount_X = Xcount * Scaldot_X
                        MVX2(cnt, Dotcount) = Xcount_X
                        MVY2(cnt, Dotcount) = Ydot3

                        '----------------------------------------------------------------------------------
                        '線の描画
                        '----------------------------------------------------------------------------------
                        For nn = 0 To Dotcount
                            If Not nn = 0 Then
                                If Dotcount_flg3(cnt, nn) = False Then
                                    Using p As New Pen(MVco(cnt))
                                        e.Graphics.DrawLine(p, MVX1(cnt, nn - 1), MVY1(cnt, nn - 1), MVX2(cnt, nn), MVY2(cnt, nn))
                                    End Using
                                End If
                            End If
                        Next
                        MVX1(cnt, Dotcount) = Xcount_X
                        MVY1(cnt, Dotcount) = Ydot3
                    Else
                        '再始動
                        Chart_Old_MV1 = MakeTextdata(cnt, DataKind.EU_V2) 'rs3
                        Ydot_old_MV1 = (MAXscal - (Chart_Old_MV1)) / Scaldot_Y
                        If Ydot_old_MV1 >= 247 Then Ydot_old_MV1 = 247
                        If Ydot_old_MV1 < 0 Then Ydot_old_MV1 = 0

                        Xcount_old = Xcount * Scaldot_X
                        MVX1(cnt, Dotcount) = Xcount_old
                        MVY1(cnt, Dotcount) = Ydot_old_MV1
                        restartflg3 = False
                    End If
                End If
                '-----------------------------------------
                '追加
                '-------------------------------------------
                If MV2Check(cnt) = 1 Then
                    If restartflg4 = False Then
                        ' MV2 takes DataKind.EU_V3. It keeps its start points in MVX3/MVY3 and its
                        ' end points in MVX4/MVY4.
                        Dt4(cnt) = MakeTextdata(cnt, DataKind.EU_V3) 'ACr4

                        If MAXscal < Dt4(cnt) Then
                            Ydot4 = 0
                        Else
                            If MINscal >= Dt4(cnt) Then
                                Ydot4 = 247
                            Else
                                Ydot4 = (MAXscal - Dt4(cnt)) / Scaldot_Y
                                If Ydot4 > 247 Then
                                    Ydot4 = 247
                                End If
                            End If
                        End If
                        '点の座標
                        Xcount_X = Xcount * Scaldot_X
                        MVX4(cnt, Dotcount) = Xcount_X
                        MVY4(cnt, Dotcount) = Ydot4

                        '----------------------------------------------------------------------------------
                        '線の描画
                        '----------------------------------------------------------------------------------
                        For nn = 0 To Dotcount
                            If Not nn = 0 Then
                                '再始動を除外する
                                If Dotcount_flg4(cnt, nn) = False Then
                                    Using p As New Pen(MV2co(cnt))
                                        e.Graphics.DrawLine(p, MVX3(cnt, nn - 1), MVY3(cnt, nn - 1), MVX4(cnt, nn), MVY4(cnt, nn))
                                    End Using

                                End If
                            End If
                        Next

                        MVX3(cnt, Dotcount) = Xcount_X
                        MVY3(cnt, Dotcount) = Ydot4
                    Else
                        '再始動
                        Chart_Old_MV2 = MakeTextdata(cnt, DataKind.EU_V3) 'rs4

                        Ydot_old_MV2 = (MAXscal - (Chart_Old_MV2)) / Scaldot_Y
                        If Ydot_old_MV2 >= 247 Then Ydot_old_MV2 = 247
                        If Ydot_old_MV2 < 0 Then Ydot_old_MV2 = 0

                        Xcount_old = Xcount * Scaldot_X
                        MVX3(cnt, Dotcount) = Xcount_old
                        MVY3(cnt, Dotcount) = Ydot_old_MV2
                        restartflg4 = False
                    End If
                End If

            Next
        Else
            ' Without tracing, the stored segments are redrawn from the arrays, up to Dotcount -
            ' 1. This restores the lines after a stop or after Invalidate from the scale and
            ' colour handlers.
            For cnt = 0 To 94
                For nn = 0 To Dotcount - 1
                    If Not nn = 0 Then
                        ' A series whose restart flag is still True is skipped, so nothing is
                        ' redrawn right after a start until the first seeding pass has run.
                        If PVCheck(cnt) = 1 And restartflg1 = False Then
                            If Dotcount_flg1(cnt, nn) = False Then
                                Using p As New Pen(PVco(cnt))
                                    e.Graphics.DrawLine(p, PVX1(cnt, nn - 1), PVY1(cnt, nn - 1), PVX2(cnt, nn), PVY2(cnt, nn))
                                End Using
                            End If
                        End If

                        If SVCheck(cnt) = 1 And restartflg2 = False Then
                            If Dotcount_flg2(cnt, nn) = False Then
                                Using p As New Pen(SVco(cnt))
                                    e.Graphics.DrawLine(p, SVX1(cnt, nn - 1), SVY1(cnt, nn - 1), SVX2(cnt, nn), SVY2(cnt, nn))
                                End Using
                            End If
                        End If

                        If MVCheck(cnt) = 1 And restartflg3 = False Then
                            If Dotcount_flg3(cnt, nn) = False Then
                                Using p As New Pen(MVco(cnt))
                                    e.Graphics.DrawLine(p, MVX1(cnt, nn - 1), MVY1(cnt, nn - 1), MVX2(cnt, nn), MVY2(cnt, nn))
                                End Using
                            End If
                        End If

                        If MV2Check(cnt) = 1 And restartflg4 = False Then
                            If Dotcount_flg4(cnt, nn) = False Then
                                Using p As New Pen(MV2co(cnt))
                                    e.Graphics.DrawLine(p, MVX3(cnt, nn - 1), MVY3(cnt, nn - 1), MVX4(cnt, nn), MVY4(cnt, nn))
                                End Using
                            End If
                        End If
                    End If
                Next
            Next
        End If
    End Sub
#End Region

#Region "TraceSet"
    '---------------------------------------------------------------------------------
    '   機能：トレンドの収集開始・終了制御
    '   引数：なし
    '   戻値：なし
    '   機能説明：
    '   備考：
    '---------------------------------------------------------------------------------
    Private Sub TraceSet()

        Dim cnt As Integer
        ' Drawing through CreateGraphics is not kept by the control: the next Paint repaints from
        ' PictureBox1_Paint. The object is disposed at the end.
        Dim g As Graphics = PictureBox1.CreateGraphics()
        Dim Winscal As Integer
        Dim Winstp As Integer
        Dim Winlp As Integer
        Dim Winhigh As Integer
        Dim m As Integer
        Dim n As Integer
        Dim Scallen As Integer
        Dim chk As Boolean

        cnt = 0
        chk = False

        ' Start only when the trace button or synchro start asked for it and the button still
        ' shows its start text (msg494). If the trace is already running, the ElseIf below stops
        ' it.
        If (TraceBtnflg Or (Chart_Synchro = 1)) And CmdTrace.Text = My.Resources.msg494 Then
            Do
                ' Scan for the first channel whose Devicechk is 1 or 2 and that has at least one
                ' line switched on.
                If Devicechk(cnt) = 1 Or Devicechk(cnt) = 2 Then
                    '適正なデータ項目だけ対象とする
                    If PVCheck(cnt) = 1 Then
                        chk = True
                    ElseIf SVCheck(cnt) = 1 Then
                        chk = True
                    ElseIf MVCheck(cnt) = 1 Then
                        chk = True
                    End If

                    ' MV2 counts only when bit 256 of MonOPUSE is set. Otherwise its check is
                    ' cleared, so Paint never draws MV2 for that channel.
                    If (MonOPUSE(cnt) And 256) = 256 Then
                        If MV2Check(cnt) = 1 Then
                            chk = True
                        End If
                    Else
                        MV2Check(cnt) = 0
                    End If
                End If
                cnt = cnt + 1
            Loop Until chk = True Or cnt > 94

            If chk = True Then
                ' Starting locks the scale, X mode, chart and synchro controls, so the stored
                ' pixel points stay consistent with the scale they were computed under.
                TraceStartflg = True
                Xcount = 0
                Dotcount = 0
                GroupYScal.Enabled = False
                GroupXScal.Enabled = False
                GroupChart.Enabled = False
                CkbSynchro.Enabled = False
                CkbSynchro2.Enabled = False
                CmdTrace.Text = My.Resources.msg495
                LblTraceMsg.Text = My.Resources.Tracemsg001
                ToolStripStatusLabel3.Text = My.Resources.Tracemsg001

                ' All four restart flags make the first Paint seed start points instead of drawing
                ' from stale ones.
                restartflg1 = True
                restartflg2 = True
                restartflg3 = True
                restartflg4 = True

                ' The plot is wiped and the grid redrawn with the same arithmetic as in
                ' PictureBox1_Paint. Xcount and Dotcount are reset again after it.
                g.Clear(Color.White)

                '水平線の表示
                Winscal = CInt(Val(Chart_Y))   '目盛数
                Winhigh = CInt(250 / Val(Chart_Y))    '目盛ピッチ
                Winlp = CInt(Int(250 / Val(Chart_Y) * (Val(Chart_Y) - 1)))
                Winstp = CInt(Int(250 / Val(Chart_Y)))
                For m = Winhigh To Winlp Step Winstp
                    g.DrawLine(Pens.Silver, 0, PictureBox1.Size.Height - m, 700, PictureBox1.Size.Height - m)
                Next
                Scallen = 70
                For n = 1 To 9

                    g.DrawLine(Pens.Silver, n * Scallen, 0, n * Scallen, 250)
                Next
                Xcount = 0
                Dotcount = 0

                ' Next_time_make runs before the timer is enabled.
                Next_time_make()
                TimerChart.Enabled = True

            Else
                ' No device has any line switched on, so the trace does not start and only the
                ' message is shown.
                MsgBox(My.Resources.Tracemsg003)
            End If

        ElseIf TraceBtnflg Or Chart_Synchro2 = 1 Then

            ' Reached when the trace button is pressed while tracing, or when a synchro stop calls
            ' this routine.
            TraceStartflg = False
            CmdTrace.Text = My.Resources.msg494
            LblTraceMsg.Text = My.Resources.Tracemsg004
            ToolStripStatusLabel3.Text = My.Resources.Tracemsg004

            ' While logging still runs, the controls stay locked and TimerChart keeps going, since
            ' both share it.
            If LogStartflg = False Then
                GroupYScal.Enabled = True
                GroupXScal.Enabled = True
                GroupChart.Enabled = True
                CkbSynchro.Enabled = True
                CkbSynchro2.Enabled = True
                If TimerChart.Enabled = True Then
                    TimerChart.Enabled = False
                End If
            End If
        End If

        g.Dispose()
    End Sub
#End Region

#Region "LoggingSet"
    '---------------------------------------------------------------------------------
    '   機能：ログファイルの収集開始・終了を制御
    '   引数：なし
    '   戻値：なし
    '   機能説明：
    '   備考：
    '---------------------------------------------------------------------------------
    Private Sub LoggingSet()
        Dim cnt As Integer
        Dim g As Graphics = PictureBox1.CreateGraphics()
        Dim Winscal As Integer
        Dim Winstp As Integer
        Dim Winlp As Integer
        Dim Winhigh As Integer
        Dim m As Integer
        Dim n As Integer
        Dim Scallen As Integer
        Dim chk As Boolean
        cnt = 0
        chk = False
        ' Same start rule as TraceSet, but on the logging button and its start text (msg496).
        If (LogBtnflg Or (Chart_Synchro = 1)) And CmdLogging.Text = My.Resources.msg496 Then
            Do
                If Devicechk(cnt) = 1 Or Devicechk(cnt) = 2 Then
                    '適正なデータ項目だけ対象とする
                    If PVCheck(cnt) = 1 Then
                        chk = True
                    ElseIf SVCheck(cnt) = 1 Then
                        chk = True
                    ElseIf MVCheck(cnt) = 1 Then
                        chk = True
                    End If
                    If (MonOPUSE(cnt) And 256) = 256 Then
                        If MV2Check(cnt) = 1 Then
                            chk = True
                        End If
                    Else
                        MV2Check(cnt) = 0
                    End If

                End If
                cnt = cnt + 1
            Loop Until chk = True Or cnt > 94


            If chk = True Then
                ' LogFileflg is set to False at each start.
                LogStartflg = True
                '追加処理　ファイル書き込み未実行にする
                LogFileflg = False
                Xcount = 0
                Dotcount = 0
                GroupYScal.Enabled = False
                GroupXScal.Enabled = False
                GroupChart.Enabled = False
                CkbSynchro.Enabled = False
                CkbSynchro2.Enabled = False
                CmdLogging.Text = My.Resources.msg497
                LblLogMsg.Text = My.Resources.Tracemsg002
                ToolStripStatusLabel4.Text = My.Resources.Tracemsg002
                '再始動フラグリセット

                restartflg1 = True
                ' The restart flags are shared with the trace, so starting logging also makes the
                ' next Paint re-seed start points.
                restartflg2 = True
                restartflg3 = True
                restartflg4 = True

                ' If the timer is already running for a trace, the chart is not cleared and its
                ' timing is left alone. If neither synchro box is checked, the timer is enabled
                ' without clearing the chart; Next_time_make sets its interval either way.
                If TimerChart.Enabled = False Then
                    If CkbSynchro.Checked = True Or CkbSynchro2.Checked = True Then
                        g.Clear(Color.White)
                        '初期表示：水平線の表示
                        Winscal = CInt(Val(Chart_Y))    '目盛数
                        Winhigh = CInt(250 / Val(Chart_Y))  '目盛ピッチ
                        Winlp = CInt(Int(250 / Val(Chart_Y) * (Val(Chart_Y) - 1)))
                        Winstp = CInt(Int(250 / Val(Chart_Y)))
                        For m = Winhigh To Winlp Step Winstp
                            g.DrawLine(Pens.Silver, 0, PictureBox1.Size.Height - m, 700, PictureBox1.Size.Height - m)
                        Next
                        Scallen = 70
                        For n = 1 To 9
                            g.DrawLine(Pens.Silver, n * Scallen, 0, n * Scallen, 250)
                        Next
                        Xcount = 0
                        Dotcount = 0
                    End If
                    Next_time_make()
                    TimerChart.Enabled = True
                End If
            Else
                MsgBox(My.Resources.Tracemsg012)
            End If
        ElseIf LogBtnflg Or Chart_Synchro2 = 1 Then
            ' Stopping logging leaves the chart and timer to the trace if it is still running.
            LogStartflg = False
            CmdLogging.Text = My.Resources.msg496
            LblLogMsg.Text = My.Resources.Tracemsg005
            ToolStripStatusLabel4.Text = My.Resources.Tracemsg005
            If TraceStartflg = False Then
                GroupYScal.Enabled = True
                GroupXScal.Enabled = True
                GroupChart.Enabled = True
                CkbSynchro.Enabled = True
                CkbSynchro2.Enabled = True
                If TimerChart.Enabled = True Then
                    TimerChart.Enabled = False
                End If
            End If
        End If
        g.Dispose()
    End Sub
#End Region

#Region "ScaleSet"
    ''' <summary>
    ''' The plot's scale: Chart_YSH at the top and Chart_YSL at the bottom of its 250 pixels; the
    ''' 27,000 X steps (45, 3 or 1 a sample by Chart_Xmode) over its 700 pixels.
    ''' </summary>
    Private Sub ScaleSet()
        ' Scaldot_Y is units per pixel: with a high of 1000 and a low of -250, Fullscal is 1250
        ' and Scaldot_Y is 5. Cmd_Scale_Click keeps the high above the low, so Fullscal is never
        ' zero or negative from there.
        MAXscal = Chart_YSH
        MINscal = Chart_YSL
        Fullscal = MAXscal - MINscal
        Scaldot_Y = Fullscal / 250
        Scaldot_X = 700 / PictureBox1.MaximumSize.Width
    End Sub
#End Region

#Region "TraceParaSet"
    ''' <summary>The trace and logging buttons and messages follow whether each is running.</summary>
    Private Sub TraceParaSet()
        If TraceStartflg Then
            CmdTrace.Text = My.Resources.msg495
            LblTraceMsg.Text = My.Resources.Tracemsg001
        Else
            CmdTrace.Text = My.Resources.msg494
            LblTraceMsg.Text = My.Resources.Tracemsg004
        End If
        If LogStartflg Then
            CmdLogging.Text = My.Resources.msg497
            LblLogMsg.Text = My.Resources.Tracemsg002
        Else
            CmdLogging.Text = My.Resources.msg496
            LblLogMsg.Text = My.Resources.Tracemsg005
        End If
    End Sub
#End Region

#Region "チャート操作"
    Private Sub CmdTrace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdTrace.Click
        ' TraceBtnflg lets TraceSet act on the button regardless of the synchro settings. It is
        ' cleared again right after, so the follow-up LoggingSet call acts only through
        ' Chart_Synchro or Chart_Synchro2.
        TraceBtnflg = True
        TraceSet()
        TraceBtnflg = False
        ' Synchro start: the trace has just started and logging is off, so logging starts too
        ' without clearing the chart, because the timer already runs. Synchro stop: the trace has
        ' just stopped and logging is on, so logging stops too, and since the trace is off it also
        ' unlocks the controls and stops the timer.
        If (TraceStartflg And Chart_Synchro = 1 And Not LogStartflg) Or (Not TraceStartflg And Chart_Synchro2 = 1 And LogStartflg) Then LoggingSet()
    End Sub

    Private Sub CmdLogging_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdLogging.Click
        LogBtnflg = True
        LoggingSet()
        LogBtnflg = False
        ' Mirror of CmdTrace_Click: starting or stopping logging carries the trace along under the
        ' same two synchro settings.
        If (LogStartflg And Chart_Synchro = 1 And Not TraceStartflg) Or (Not LogStartflg And Chart_Synchro2 = 1 And TraceStartflg) Then TraceSet()
    End Sub

    Private Sub CkbSynchro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CkbSynchro.Click, CkbSynchro2.Click
        ' Both check boxes share this handler. Each is stored as 1 or 0 and saved at once.
        Chart_Synchro = If(CkbSynchro.Checked, 1, 0)
        Chart_Synchro2 = If(CkbSynchro2.Checked, 1, 0)
        ChartSave()
    End Sub

    Private Sub Opt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Opt_01.Click, Opt_02.Click, Opt_03.Click
        ' Chart_Xmode becomes 0, 1 or 2 by the sender's position in the array.
        Chart_Xmode = Array.IndexOf(New RadioButton() {Opt_01, Opt_02, Opt_03}, sender)
        ChartSave()
    End Sub

    ''' <summary>The interval in seconds between two samples (1 to 3600).</summary>
    Private Sub Cmd_Time_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_Time.Click
        Dim Value As Integer
        ' The current label text is offered as the default. A cancel, or input outside 1 to 3600,
        ' leaves the interval unchanged.
        If AskValue(Cmd_Time.Text, Lbl_T2.Text, 1, 3600, Value) Then
            Chart_Xtime = Value
            Lbl_T2.Text = Chart_Xtime
            ChartSave()
        End If
    End Sub

    ''' <summary>The Y scale: its high and low (high above low) and its divisions (as many as
    ''' the 250 pixels of the plot can draw).</summary>
    Private Sub Cmd_Scale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_SH.Click, Cmd_SL.Click, Cmd_Division.Click
        Dim Value As Integer
        If sender Is Cmd_SH Then
            ' The bounds keep the high at least one above the low and the low at least one below
            ' the high, both within the Short range.
            If Not AskValue(Cmd_SH.Text, Lbl_High1.Text, Chart_YSL + 1, Short.MaxValue, Value) Then Exit Sub
            Chart_YSH = Value
        ElseIf sender Is Cmd_SL Then
            If Not AskValue(Cmd_SL.Text, Lbl_Low1.Text, Short.MinValue, Chart_YSH - 1, Value) Then Exit Sub
            Chart_YSL = Value
        Else
            ' From 1 to 250 divisions; 250 gives a grid line at every pixel pitch.
            If Not AskValue(Cmd_Division.Text, Lbl_Division1.Text, 1, 250, Value) Then Exit Sub
            Chart_Y = Value
        End If
        Lbl_High1.Text = Chart_YSH
        Lbl_Low1.Text = Chart_YSL
        Lbl_Division1.Text = Chart_Y
        ' Points already stored keep the pixels computed under the old scale. On repaint only the
        ' grid follows the new division count; new samples use the new factors.
        ScaleSet()
        ChartSave()
        PictureBox1.Invalidate()
    End Sub

    ' A whole number typed in; False when cancelled or outside Low to High.
    Private Function AskValue(ByVal Caption As String, ByVal Shown As String, ByVal Low As Integer, ByVal High As Integer, ByRef Value As Integer) As Boolean
        ' The prompt shows the allowed range, and the form's title is the dialog caption.
        Dim Typed As String = Trim(InputBox(Caption & " (" & Low & " - " & High & ")", Me.Text, Shown))
        ' A cancelled or blank InputBox gives an empty string, treated as no change.
        If Typed = "" Then Return False
        ' Non-numeric or out-of-range input beeps and returns False, leaving Value unassigned.
        If Not IsNumeric(Typed) OrElse Val(Typed) < Low OrElse Val(Typed) > High Then
            Beep()
            Return False
        End If
        ' Fractional input is numeric and passes the range test, so CInt rounds it: 2.5 becomes 2
        ' and 3.5 becomes 4 (round half to even).
        Value = CInt(Val(Typed))
        Return True
    End Function

    ''' <summary>
    ''' Colour and on/off of SelCh's PV, SV, MV1 and MV2 line: a colour chosen switches the line on,
    ''' a cancelled choice switches it off. The four files keep them for every unit.
    ''' </summary>
    Private Sub Cmd_Color_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_Color1.Click, Cmd_Color2.Click, Cmd_Color3.Click, Cmd_Color4.Click
        Dim Check() As Short
        Dim Colors() As Integer
        ' Inside this method Pens is the local array, hiding System.Drawing.Pens.
        Dim Pens() As Color
        Dim FileName As String
        ' The locals refer to the form's arrays themselves, so the changes below land in the
        ' shared PVCheck, PVColor, PVco and their siblings that Paint reads.
        Select Case True
            Case sender Is Cmd_Color1
                Check = PVCheck : Colors = PVColor : Pens = PVco : FileName = ChartPVFile
            Case sender Is Cmd_Color2
                Check = SVCheck : Colors = SVColor : Pens = SVco : FileName = ChartSVFile
            Case sender Is Cmd_Color3
                Check = MVCheck : Colors = MVColor : Pens = MVco : FileName = ChartMVFile
            Case Else
                Check = MV2Check : Colors = MV2Color : Pens = MV2co : FileName = ChartMV2File
        End Select
        Using dlg As New ColorDialog
            dlg.Color = Pens(SelCh)
            ' The dialog opens on the line's current colour.
            If dlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Check(SelCh) = 1
                Colors(SelCh) = ColorTranslator.ToWin32(dlg.Color)
                Pens(SelCh) = dlg.Color
            Else
                ' Cancelling switches the line off but keeps its stored colour.
                Check(SelCh) = 0
            End If
        End Using
        ' In demo mode nothing is written. Otherwise the whole file is rewritten (Output mode
        ' truncates it) with one check and Win32 colour pair for each of the 95 channels.
        If Demoflg = False Then
            Dim FileID As Integer = FreeFile()
            FileOpen(FileID, FileName, OpenMode.Output)
            For i As Integer = 0 To 94
                WriteLine(FileID, Check(i), Colors(i))
            Next
            FileClose(FileID)
        End If
        PictureBox1.Invalidate()
    End Sub
#End Region

End Class
