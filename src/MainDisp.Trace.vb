' Draws one step of a live trend chart onto PictureBox1 for up to 95 channels, each with up to
' four series (PV, SV, MV1, MV2) switched on by the PVCheck, SVCheck, MVCheck and MV2Check flags.
' For every enabled series the current reading comes from MakeTextdata and is turned into a Y
' pixel between 0 and 247. That Y is paired with an X pixel equal to Xcount times Scaldot_X. Each
' series keeps two coordinate array pairs indexed by channel and Dotcount: one holds the new
' point, the other the previous one, and a line joins the point at Dotcount-1 to the one at
' Dotcount. Xcount and Dotcount are read but not advanced here, so they must be moved between
' calls; once Xcount reaches the box's maximum width the trace is stopped and TraceSet is called.
Imports System.Threading
Imports System.ComponentModel.Component
Imports System.IO

Partial Public Class MainDisp
    Inherits System.Windows.Forms.Form


    '================================================================================
    '   Chart Trace Process
    '================================================================================
    Public Sub Trace()
        Dim ix As Integer
        Dim gr As Graphics
        ' pn starts as Nothing so the error handler can tell whether a pen was ever created.
        Dim pn As Pen = Nothing

        ' Graphics from CreateGraphics paint straight onto the control's surface, and the control
        ' does not keep what is drawn; gr is disposed on both the normal and the error exit.
        gr = PictureBox1.CreateGraphics
        ' The handler is armed only after gr exists, because tr_proc_err disposes gr without
        ' checking it.
        On Error GoTo tr_proc_err

        'グラフX軸スケール以下ならトレンド表示継続
        If Xcount < PictureBox1.MaximumSize.Width Then        'X軸スケール
            gr.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias

            ' With TraceStartflg off the call only releases gr, so drawing happens only between a
            ' start and the stop below.
            If TraceStartflg = True Then

                '------------- monitor loop X個モニター -------------------
                For ix = 0 To 94
                    'PV値 Parameter ------------------------------
                    If PVCheck(ix) = 1 Then
                        ' restartflg1 marks a restart: that branch draws nothing and only seeds
                        ' the previous point, so the next call draws from the current value.
                        If restartflg1 = False Then   'Restart時以外の処理
                            'データ読み込み
                            Dt1(ix) = MakeTextdata(ix, 109)
                            '表示座標Yを求める
                            If Dt1(ix) > MAXscal Then
                                ' Readings above the scale are pinned to the top edge, since
                                ' screen Y grows downward.
                                Ydot1 = 0
                            ElseIf Dt1(ix) <= MINscal Then
                                'PV ST:BIT9 ON(負Bit)
                                If (MonSTATUS1(ix) And &H200) = &H200 Then
                                    ' At or below the scale, a PV whose status has bit &H200 set
                                    ' is drawn at the top rather than at the bottom.
                                    Ydot1 = 0
                                Else
                                    Ydot1 = 247 '三角波処理の為
                                End If
                            Else
                                ' With MAXscal 100 and Scaldot_Y 0.4, a reading of 50 gives
                                ' (100-50)/0.4 = 125; a reading of 1 gives 247.5, which the next
                                ' test pins to 247.
                                Ydot1 = (MAXscal - Dt1(ix)) / Scaldot_Y     '座標Yを求める
                                If Ydot1 > 247 Then
                                    Ydot1 = 247  '三角波処理の為
                                End If
                            End If
                            'チャート更新
                            'データ２
                            Xcount_X = Xcount * Scaldot_X   '座標
                            ' The new point goes into the X2/Y2 arrays at slot Dotcount; Xcount 10
                            ' with Scaldot_X 2 gives X pixel 20.
                            PVX2(ix, Dotcount) = Xcount_X   'Ｘ２座標
                            PVY2(ix, Dotcount) = Ydot1      'Ｙ２座標
                            ' At Dotcount 0 there is no earlier slot to join, so only the point is
                            ' stored.
                            If Dotcount <> 0 Then   '初期化以外
                                ' When Power_flg is set for the channel the segment is not drawn
                                ' and Dotcount_flg1 records this slot as skipped; otherwise it
                                ' records it as drawn.
                                If Power_flg(ix) = False Then
                                    pn = New Pen(PVco(ix))
                                    ' The segment runs from the previous call's point (X1/Y1 at
                                    ' Dotcount-1) to the new point.
                                    gr.DrawLine(pn, PVX1(ix, Dotcount - 1), PVY1(ix, Dotcount - 1), PVX2(ix, Dotcount), PVY2(ix, Dotcount))
                                    pn.Dispose()
                                    Dotcount_flg1(ix, Dotcount) = False
                                Else
                                    Dotcount_flg1(ix, Dotcount) = True
                                End If
                            End If
                            'データ１
                            PVX1(ix, Dotcount) = Xcount_X     'data2を入れる
                            ' Copying the new point into X1/Y1 makes it the start of the next
                            ' segment.
                            PVY1(ix, Dotcount) = Ydot1
                        Else    '再スタート処理

                            Chart_Old_PV = MakeTextdata(ix, 109)           'RS232C現在値
                            '表示座標Yを求める
                            Ydot_old_PV = (MAXscal - Chart_Old_PV) / Scaldot_Y      '座標Yを求める
                            ' Unlike the normal path there is no MAXscal/MINscal test here; the Y
                            ' value is only clamped into 0 to 247.
                            If Ydot_old_PV >= 247 Then : Ydot_old_PV = 247 : End If
                            If Ydot_old_PV < 0 Then : Ydot_old_PV = 0 : End If
                            'チャート更新
                            'データ１
                            Xcount_old = Xcount * Scaldot_X 'X座標
                            ' Only the X1/Y1 start point is stored, so nothing is drawn for this
                            ' step and the next call's segment begins here.
                            PVX1(ix, Dotcount) = Xcount_old
                            PVY1(ix, Dotcount) = Ydot_old_PV
                            ' The flag is cleared inside the channel loop, so in a given call only
                            ' the first channel with PV enabled takes the restart branch; later
                            ' channels take the normal path.
                            restartflg1 = False                 '再スタート終 
                        End If
                    End If

                    'SV値 Parameter ---------------------------------
                    If SVCheck(ix) = 1 Then
                        If restartflg2 = False Then   'Restart時以外の処理
                            'データ読み込み
                            If (MonSTATUS2(ix) And &H1000) = &H1000 Then
                                ' The SV source is chosen per channel by bit &H1000 of MonSTATUS2:
                                ' when it is set item 112 is read, otherwise item 1; the restart
                                ' branch makes the same choice.
                                Dt2(ix) = MakeTextdata(ix, 112)
                            Else
                                Dt2(ix) = MakeTextdata(ix, 1)
                            End If
                            '表示座標Yを求める
                            If Dt2(ix) > MAXscal Then
                                Ydot2 = 0
                            ElseIf Dt2(ix) <= MINscal Then
                                ' Unlike PV, an SV at or below MINscal always goes to the bottom
                                ' row; no status bit is checked.
                                Ydot2 = 247 '三角波処理の為
                            Else
                                Ydot2 = (MAXscal - Dt2(ix)) / Scaldot_Y     '座標Yを求める
                                If Ydot2 > 247 Then
                                    Ydot2 = 247  '三角波処理の為
                                End If
                            End If
                            'チャート更新
                            'データ２
                            Xcount_X = Xcount * Scaldot_X   '座標
                            SVX2(ix, Dotcount) = Xcount_X   'Ｘ２座標
                            SVY2(ix, Dotcount) = Ydot2      'Ｙ２座標
                            If Dotcount <> 0 Then   '初期化以外
                                If Power_flg(ix) = False Then
                                    pn = New Pen(SVco(ix))
                                    gr.DrawLine(pn, SVX1(ix, Dotcount - 1), SVY1(ix, Dotcount - 1), SVX2(ix, Dotcount), SVY2(ix, Dotcount))
                                    pn.Dispose()
                                    Dotcount_flg2(ix, Dotcount) = False
                                Else
                                    Dotcount_flg2(ix, Dotcount) = True
                                End If
                            End If
                            'データ１
                            SVX1(ix, Dotcount) = Xcount_X     'data2を入れる
                            SVY1(ix, Dotcount) = Ydot2
                        Else    '再スタート処理
                            If (MonSTATUS2(ix) And &H1000) = &H1000 Then
                                Chart_Old_SV = MakeTextdata(ix, 112)           'RS232C現在値:IS PVモニタ
                            Else
                                Chart_Old_SV = MakeTextdata(ix, 1)           'RS232C現在値
                            End If
                            '表示座標Yを求める
                            Ydot_old_SV = (MAXscal - Chart_Old_SV) / Scaldot_Y      '座標Yを求める
                            If Ydot_old_SV >= 247 Then : Ydot_old_SV = 247 : End If
                            If Ydot_old_SV < 0 Then : Ydot_old_SV = 0 : End If
                            'チャート更新
                            'データ１
                            Xcount_old = Xcount * Scaldot_X 'X座標
                            SVX1(ix, Dotcount) = Xcount_old
                            SVY1(ix, Dotcount) = Ydot_old_SV
                            restartflg2 = False                 '再スタート終 
                        End If
                    End If

                    'MV1値 Parameter -----------------------------------
                    If MVCheck(ix) = 1 Then
                        If restartflg3 = False Then          'Restart時以外の処理
                            'データ読み込み
                            Dt3(ix) = MakeTextdata(ix, 110)
                            '表示座標Yを求める
                            If Dt3(ix) > MAXscal Then
                                Ydot3 = 0
                            ElseIf Dt3(ix) <= MINscal Then
                                ' MV1 follows the same scaling rules as SV, reading item 110.
                                Ydot3 = 247 '三角波処理の為
                            Else
                                Ydot3 = (MAXscal - Dt3(ix)) / Scaldot_Y     '座標Yを求める
                                If Ydot3 > 247 Then
                                    Ydot3 = 247  '三角波処理の為
                                End If
                            End If
                            'チャート更新
                            'データ２
                            Xcount_X = Xcount * Scaldot_X   '座標
                            MVX2(ix, Dotcount) = Xcount_X   'Ｘ２座標
                            MVY2(ix, Dotcount) = Ydot3      'Ｙ２座標
                            If Dotcount <> 0 Then   '初期化以外
                                If Power_flg(ix) = False Then
                                    pn = New Pen(MVco(ix))
                                    gr.DrawLine(pn, MVX1(ix, Dotcount - 1), MVY1(ix, Dotcount - 1), MVX2(ix, Dotcount), MVY2(ix, Dotcount))
                                    pn.Dispose()
                                    Dotcount_flg3(ix, Dotcount) = False
                                Else
                                    Dotcount_flg3(ix, Dotcount) = True
                                End If
                            End If
                            'データ１
                            MVX1(ix, Dotcount) = Xcount_X     'data2を入れる
                            MVY1(ix, Dotcount) = Ydot3
                        Else    '再スタート処理
                            Chart_Old_MV1 = MakeTextdata(ix, 110)          'RS232C現在値
                            '表示座標Yを求める
                            Ydot_old_MV1 = (MAXscal - Chart_Old_MV1) / Scaldot_Y      '座標Yを求める
                            If Ydot_old_MV1 >= 247 Then : Ydot_old_MV1 = 247 : End If
                            If Ydot_old_MV1 < 0 Then : Ydot_old_MV1 = 0 : End If
                            'チャート更新
                            'データ１
                            Xcount_old = Xcount * Scaldot_X 'X座標
                            MVX1(ix, Dotcount) = Xcount_old
                            MVY1(ix, Dotcount) = Ydot_old_MV1
                            restartflg3 = False                 '再スタート終 
                        End If
                    End If

                    'MV2値 Parameter -----------------------------------
                    If MV2Check(ix) = 1 Then
                        If restartflg4 = False Then          'Restart時以外の処理
                            'データ読み込み
                            Dt4(ix) = MakeTextdata(ix, 111)
                            '表示座標Yを求める
                            If Dt4(ix) > MAXscal Then
                                Ydot4 = 0
                            ElseIf Dt4(ix) <= MINscal Then
                                Ydot4 = 247 '三角波処理の為
                            Else
                                Ydot4 = (MAXscal - Dt4(ix)) / Scaldot_Y     '座標Yを求める
                                If Ydot4 > 247 Then
                                    Ydot4 = 247  '三角波処理の為
                                End If
                            End If
                            'チャート更新
                            'データ２
                            Xcount_X = Xcount * Scaldot_X   '座標
                            ' MV2 keeps its new point in MVX4/MVY4 and its previous point in
                            ' MVX3/MVY3, the roles X2/Y2 and X1/Y1 play for the other series.
                            MVX4(ix, Dotcount) = Xcount_X   'Ｘ２座標
                            MVY4(ix, Dotcount) = Ydot4      'Ｙ２座標
                            If Dotcount <> 0 Then   '初期化以外
                                If Power_flg(ix) = False Then
                                    pn = New Pen(MV2co(ix))
                                    gr.DrawLine(pn, MVX3(ix, Dotcount - 1), MVY3(ix, Dotcount - 1), MVX4(ix, Dotcount), MVY4(ix, Dotcount))
                                    pn.Dispose()
                                    Dotcount_flg4(ix, Dotcount) = False
                                Else
                                    Dotcount_flg4(ix, Dotcount) = True
                                End If
                            End If
                            'データ１
                            MVX3(ix, Dotcount) = Xcount_X     'data2を入れる
                            MVY3(ix, Dotcount) = Ydot4
                        Else    '再スタート処理
                            Chart_Old_MV2 = MakeTextdata(ix, 111)          'RS232C現在値
                            '表示座標Yを求める
                            Ydot_old_MV2 = (MAXscal - Chart_Old_MV2) / Scaldot_Y      '座標Yを求める
                            If Ydot_old_MV2 >= 247 Then : Ydot_old_MV2 = 247 : End If
                            If Ydot_old_MV2 < 0 Then : Ydot_old_MV2 = 0 : End If
                            'チャート更新
                            'データ１
                            Xcount_old = Xcount * Scaldot_X 'X座標
                            MVX3(ix, Dotcount) = Xcount_old
                            MVY3(ix, Dotcount) = Ydot_old_MV2
                            restartflg4 = False                 '再スタート終 
                        End If
                    End If
                Next ix
            End If
        Else
            ' Reaching the width limit ends the trace: the start flag and both time flags are
            ' cleared before TraceSet runs.
            TraceStartflg = False       'スタート終

            timeflg1 = False
            timeflg2 = False
            TraceSet()                  '再スタート・SV切換？
            ' Logging is restarted only when CkbSynchro2 is ticked and LogStartflg is still set;
            ' the flag is cleared before LoggingSet is called.
            If CkbSynchro2.Checked = True And LogStartflg = True Then
                LogStartflg = False
                LoggingSet() 'ｵｰﾄログｽﾀｰﾄ
            End If
        End If
        gr.Dispose()
        ' Exit Sub keeps the normal path out of the error handler below.
        Exit Sub

' Any runtime error skips the remaining channels for this call; the handler only reports and
' releases resources.
tr_proc_err:
        ' Error 75 (path/file access) shows msg010, error 9 (subscript out of range) is passed
        ' over silently, and any other error shows msg011.
        If Err.Number = 75 Then 'Path/File access error
            ' LogErrflg stays set while the message box is open, so a call that fails again before
            ' it is closed shows no second box.
            If Not LogErrflg Then
                LogErrflg = True
                MsgBox(My.Resources.msg010)
                LogErrflg = False
            End If
        ElseIf Err.Number = 9 Then
            ' Subscript out of range
        Else
            If Not LogErrflg Then
                LogErrflg = True
                MsgBox(My.Resources.msg011)
                LogErrflg = False
            End If
        End If
        ' pn is released here in case the error struck after a pen was created; gr is released
        ' last, as on the normal exit.
        If pn IsNot Nothing Then pn.Dispose()
        gr.Dispose()

    End Sub


End Class
