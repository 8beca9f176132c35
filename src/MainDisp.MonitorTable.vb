' Polls one device and refreshes the main form's monitor grid from shared per-device state.
' ReadPara picks a command code from the requested monitor item and the device's status and option
' bits. Unless demo mode is on, it sends that code through Sendcomm and sorts the reply by its
' first character into success, busy, NAK-error and no-answer paths. Each path updates the shared
' arrays Devicechk, Dummy_flg and ErrSW, the status bar, and whichever of the three
' selected-channel views shows this device. MainDispSet then repaints one 20-row page of
' DataGridView1 from MonSTATUS1, MonSTATUS2, MonTIME and Devicechk, so it shows whatever the
' latest polls left there.
Partial Public Class MainDisp
    Inherits System.Windows.Forms.Form

    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    '【機能】  　　主画面Grid表示部でのデータ更新実行
    '【備考】      DevNo=機器番号
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Public Sub ReadPara(ByVal DevNo As Integer, ByVal ReNo As Integer)
        '表示選択CHに対して、データを読み込む
        Dim Ansdata As String = Nothing
        ' Holds characters 5 to 8 of the CommandNo entry for cmdno. This four-character code is
        ' what Sendcomm sends, and it is compared with "0A06" at the end.
        Dim ReadComNo As String = Nothing
        ' Index into CommandNo. It is also passed to ReadDataSet, so the reply is decoded for the
        ' same command that was sent.
        Dim cmdno As Short
        ' Loop index over ErrSW latch indices, used only in the success branch.
        Dim err As Short

        ' ReNo chooses the monitor item. Several items fall back to command 109 when the device's
        ' MonOPUSE or MonSTATUS2 bits are clear. The And tests are bitwise, and any nonzero result
        ' counts as True.
        Select Case ReNo
            Case 0          '移動量
                cmdno = 109
                ReadComNo = Mid(CommandNo(cmdno), 5, 4)
            Case 1          '速度
                cmdno = 115
                ReadComNo = Mid(CommandNo(cmdno), 5, 4)
            Case 2          '負荷率
                cmdno = 116
                ReadComNo = Mid(CommandNo(cmdno), 5, 4)
            Case 3          'OUT
                ' Bit &H1000 of MonSTATUS2 is the same bit MainDispSet tests for program mode.
                ' When it is set, command 112 is read; when it is clear, command 1 is read.
                If MonSTATUS2(DevNo) And &H1000 Then
                    '番組
                    cmdno = 112
                    ReadComNo = Mid(CommandNo(cmdno), 5, 4)
                Else
                    '番組OFF
                    cmdno = 1
                    ReadComNo = Mid(CommandNo(cmdno), 5, 4)
                End If
            Case 4          '運転状態
                cmdno = 110
                ReadComNo = Mid(CommandNo(cmdno), 5, 4)
            Case 5          '動作回数
                ' MonOPUSE bit &H100 selects command 111; without it, command 109 is read.
                If MonOPUSE(DevNo) And &H100 Then
                    cmdno = 111
                    ReadComNo = Mid(CommandNo(cmdno), 5, 4)
                Else
                    cmdno = 109
                    ReadComNo = Mid(CommandNo(cmdno), 5, 4)
                End If
            Case 6          '絶対値の位置データ
                ' Example: MonOPUSE = &H20 reads command 117, while MonOPUSE = &H00 reads 115.
                If MonOPUSE(DevNo) And &H20 Then
                    cmdno = 117
                    ReadComNo = Mid(CommandNo(cmdno), 5, 4)
                Else
                    cmdno = 115
                    ReadComNo = Mid(CommandNo(cmdno), 5, 4)
                End If
            Case 7          '位置データ
                ' Two nested bits decide this item. &H60 (both &H20 and &H40) gives 118 and &H20
                ' alone gives 116. Without &H20 the &H40 bit is ignored and 112 is read.
                If MonOPUSE(DevNo) And &H20 Then
                    If MonOPUSE(DevNo) And &H40 Then
                        cmdno = 118
                        ReadComNo = Mid(CommandNo(cmdno), 5, 4)
                    Else
                        cmdno = 116
                        ReadComNo = Mid(CommandNo(cmdno), 5, 4)
                    End If
                Else
                    cmdno = 112
                    ReadComNo = Mid(CommandNo(cmdno), 5, 4)
                End If
            Case 8          '番組
                ' Program-mode bit &H1000 selects command 113; otherwise command 109 is read.
                If MonSTATUS2(DevNo) And &H1000 Then
                    cmdno = 113
                    ReadComNo = Mid(CommandNo(cmdno), 5, 4)
                Else
                    '番組OFF
                    cmdno = 109
                    ReadComNo = Mid(CommandNo(cmdno), 5, 4)
                End If
            Case 9          '原点位置データ
                cmdno = 114
                ReadComNo = Mid(CommandNo(cmdno), 5, 4)

            Case 10         '力役率
                ' Setting 100 matters only when MonSTATUS2 bit &H800 is set. A value of 1 gives
                ' 109 and any other value gives 101. With the bit clear, 109 is read.
                If MonSTATUS2(DevNo) And &H800 Then
                    ' This setting is read for DevNo, the polled device.
                    If SetData(DevNo, 100) = 1 Then
                        '上位通信時RUN画面移動量
                        cmdno = 109
                        ReadComNo = Mid(CommandNo(cmdno), 5, 4)
                    Else
                        '上位通信時RUN画面力役率
                        cmdno = 101
                        ReadComNo = Mid(CommandNo(cmdno), 5, 4)
                    End If
                Else
                    cmdno = 109
                    ReadComNo = Mid(CommandNo(cmdno), 5, 4)
                End If

            Case 11
                ' All three conditions must hold: ACx15A is 1, ACx_Version is at least 2, and
                ' setting 96 equals 3. For example, version 1 falls back to 109 even if the other
                ' two match.
                If ACx15A(DevNo) = 1 And ACx_Version(DevNo) >= 2 And SetData(DevNo, 96) = 3 Then
                    cmdno = 359
                    ReadComNo = Mid(CommandNo(cmdno), 5, 4)
                Else
                    cmdno = 109
                    ReadComNo = Mid(CommandNo(cmdno), 5, 4)
                End If

            ' Any ReNo outside 0 to 11, negatives included, reads command 109.
            Case Else       '移動量
                cmdno = 109
                ReadComNo = Mid(CommandNo(cmdno), 5, 4)
        End Select


        Dim datid As Integer

        ' Passes 3 when the device is currently marked as communicating (Devicechk = 1), otherwise
        ' 1. Sendcomm interprets the value.
        If Devicechk(DevNo) = 1 Then
            datid = 3
        Else
            datid = 1
        End If
        '現在の状態を確認する
        If Demoflg = False Then
            ' The device address is sent as one character offset from &H20, so DevNo 0 is sent as
            ' a space and DevNo 5 as Chr(&H25). Nothing below runs in demo mode.
            Ansdata = Sendcomm(Chr(&H20 + DevNo), " ", " ", ReadComNo, "", datid)

            ' Chr(6) is ASCII ACK, Chr(&H1B) is ESC and Chr(&H15) is NAK. An empty reply takes the
            ' "" branch, and any other first character is treated as a communication failure.
            Select Case Mid(Ansdata, 1, 1)
                Case Chr(&H6)                                           '正常
                    ' A good reply re-arms the error latches with indices EVT5 through 20, so the
                    ' next failure of those kinds is logged again.
                    For err = EVT5 To 20
                        ErrSW(DevNo, err) = 0
                    Next

                    ToolStripStatusLabel2.Text = ""
                    ToolStripStatusLabel2.BackColor = System.Drawing.Color.White
                    ToolStripStatusLabel1.Text = "OK"
                    ' ReadDataSet receives the whole reply together with cmdno, so it can decode
                    ' the fields for the command just sent.
                    ReadDataSet(DevNo, Ansdata, cmdno)

                    ' SelCh, SelCh2 and SelCh3 each drive a different panel, and one device may be
                    ' selected in more than one. The three tests are therefore independent, not
                    ' ElseIf.
                    If SelCh = DevNo Then                   '表示選択CH
                        'エラーメッセージ
                        GrbErr1.Visible = False
                        GroupBox2.Visible = True
                        TabControl3.Visible = True
                    End If

                    If SelCh2 = DevNo Then                   '表示選択CH
                        'エラーメッセージ
                        GrbErr2.Visible = False
                        '停止時設定
                        If SetData(SelCh2, 88) = 0 Then
                            ' Setting 88 of the selected device decides whether TabControl4 is
                            ' shown. When 88 is 0 the control is hidden and reset to its first
                            ' tab.
                            TabControl4.Visible = False
                            With TabControl4
                                .SelectedIndex = 0
                            End With
                        Else
                            TabControl4.Visible = True
                        End If
                    End If

                    If SelCh3 = DevNo Then                   '表示選択CH
                        'エラーメッセージ
                        SubDisp_Set.GrbErr.Visible = False
                        SubDisp_Set.TabControl1.Visible = True
                    End If

                    ' Marking the device 1 also makes the next call send datid 3.
                    Devicechk(DevNo) = 1                            '通信状態フラグOK
                    Dummy_flg(DevNo) = False                        'ダミーフラグ状態

                Case Chr(&H1B)                                          'ビジー
                    ' ErrSW acts as a latch: HistoryWrite records the event only on the 0-to-1
                    ' transition. Repeated busy replies therefore log once until a good reply
                    ' clears the latch.
                    If ErrSW(DevNo, EVT5) = 0 Then                  '通信異常(不定時に発生)
                        HistoryWrite(DevNo, 29)
                        ErrSW(DevNo, EVT5) = 1
                    End If

                    ToolStripStatusLabel2.Text = ""
                    ToolStripStatusLabel2.BackColor = System.Drawing.Color.White
                    ToolStripStatusLabel1.Text = "NG"

                    ' Devicechk still holds the previous poll's result at this point, so
                    ' MainDisplay runs only when the device was already failing. The first failure
                    ' after a success skips it; the second consecutive failure calls it.
                    If Devicechk(DevNo) = -1 Then
                        MainDisplay()
                    End If

                    If SelCh = DevNo Then                   '表示選択CH
                        'エラーメッセージ
                        GrbErr1.Visible = True
                        Label13.Text = My.Resources.msg492        '通信異常
                        Label13.BackColor = System.Drawing.Color.Red
                        GroupBox2.Visible = False
                        TabControl3.Visible = False
                    End If

                    If SelCh2 = DevNo Then                   '表示選択CH
                        'エラーメッセージ
                        GrbErr2.Visible = True
                        TabControl4.Visible = False
                    End If

                    If SelCh3 = DevNo Then                   '表示選択CH
                        'エラーメッセージ
                        SubDisp_Set.GrbErr.Visible = True
                        SubDisp_Set.Label2.Text = My.Resources.msg492       '通信異常
                        SubDisp_Set.Label2.BackColor = Color.Red
                        SubDisp_Set.TabControl1.Visible = False
                    End If

                    ' Devicechk is set to -1 after the MainDisplay test, which is what makes that
                    ' test see the previous state.
                    Devicechk(DevNo) = -1                           '通信状態フラグNG
                    Dummy_flg(DevNo) = False                        'ダミーフラグ状態

                Case Chr(&H15)
                    ' The third character of a NAK reply carries an error digit. Digits 1 to 5
                    ' each have their own latch and history codes 30 to 34; every other digit
                    ' shares latch EI4 and code 35.
                    Select Case Mid(Ansdata, 3, 1)

                        Case "1"                'ﾒﾓﾘ破損
                            If ErrSW(DevNo, UP) = 0 Then
                                HistoryWrite(DevNo, 30)
                                ErrSW(DevNo, UP) = 1
                            End If
                        Case "2"                'EEPROM書込エラー
                            If ErrSW(DevNo, DOWN) = 0 Then
                                HistoryWrite(DevNo, 31)
                                ErrSW(DevNo, DOWN) = 1
                            End If
                        Case "3"                'データ範囲外
                            If ErrSW(DevNo, EI1) = 0 Then
                                HistoryWrite(DevNo, 32)
                                ErrSW(DevNo, EI1) = 1
                            End If

                        Case "4"                'コマンドモードエラー
                            If ErrSW(DevNo, 16) = 0 Then
                                HistoryWrite(DevNo, 33)
                                ErrSW(DevNo, 16) = 1
                            End If

                        Case "5"                '設定桁位置異常
                            If ErrSW(DevNo, EI3) = 0 Then
                                HistoryWrite(DevNo, 34)
                                ErrSW(DevNo, EI3) = 1
                            End If

                        Case Else               'その他異常
                            If ErrSW(DevNo, EI4) = 0 Then
                                HistoryWrite(DevNo, 35)
                                ErrSW(DevNo, EI4) = 1
                            End If
                    End Select

                    ' After logging, a NAK reply shows the same NG status and error panels as a
                    ' busy reply.
                    ToolStripStatusLabel2.Text = ""
                    ToolStripStatusLabel2.BackColor = System.Drawing.Color.White
                    ToolStripStatusLabel1.Text = "NG"

                    If Devicechk(DevNo) = -1 Then
                        MainDisplay()
                    End If

                    If SelCh = DevNo Then                   '表示選択CH
                        'エラーメッセージ
                        GrbErr1.Visible = True
                        Label13.Text = My.Resources.msg492        '通信異常
                        Label13.BackColor = System.Drawing.Color.Red
                        GroupBox2.Visible = False
                        TabControl3.Visible = False
                    End If

                    If SelCh2 = DevNo Then                   '表示選択CH
                        'エラーメッセージ
                        GrbErr2.Visible = True
                        TabControl4.Visible = False
                    End If

                    If SelCh3 = DevNo Then                   '表示選択CH
                        'エラーメッセージ
                        SubDisp_Set.GrbErr.Visible = True
                        SubDisp_Set.Label2.Text = My.Resources.msg492       '通信異常
                        SubDisp_Set.Label2.BackColor = Color.Red
                        SubDisp_Set.TabControl1.Visible = False
                    End If

                    Devicechk(DevNo) = -1                           '通信状態フラグNG
                    Dummy_flg(DevNo) = False                        'ダミーフラグ状態


                ' The empty reply uses the same latch 19 and history code 35 as the final Else. It
                ' is the only branch that sets Dummy_flg and Power_flg to True.
                Case ""                                                 'NO ANSER
                    If ErrSW(DevNo, 19) = 0 Then
                        HistoryWrite(DevNo, 35)
                        ErrSW(DevNo, 19) = 1
                    End If

                    ToolStripStatusLabel2.Text = ""
                    ToolStripStatusLabel2.BackColor = System.Drawing.Color.White
                    ToolStripStatusLabel1.Text = "NG"

                    If Devicechk(DevNo) = -1 Then
                        MainDisplay()
                    End If

                    If SelCh = DevNo Then                   '表示選択CH
                        'エラーメッセージ
                        GrbErr1.Visible = True
                        Label13.Text = My.Resources.msg492        '通信異常
                        Label13.BackColor = System.Drawing.Color.Red
                        GroupBox2.Visible = False
                        TabControl3.Visible = False
                    End If

                    If SelCh2 = DevNo Then                   '表示選択CH
                        'エラーメッセージ
                        GrbErr2.Visible = True
                        TabControl4.Visible = False
                    End If

                    If SelCh3 = DevNo Then                   '表示選択CH
                        'エラーメッセージ
                        SubDisp_Set.GrbErr.Visible = True
                        SubDisp_Set.Label2.Text = My.Resources.msg492       '通信異常
                        SubDisp_Set.Label2.BackColor = Color.Red
                        SubDisp_Set.TabControl1.Visible = False
                    End If

                    Devicechk(DevNo) = -1                           '通信状態フラグNG
                    Dummy_flg(DevNo) = True                         'ダミーフラグON
                    Power_flg(DevNo) = True
                ' An unrecognised first character is handled like no answer, except that Dummy_flg
                ' stays False and Power_flg is not touched.
                Case Else
                    If ErrSW(DevNo, 19) = 0 Then
                        HistoryWrite(DevNo, 35)
                        ErrSW(DevNo, 19) = 1
                    End If

                    ToolStripStatusLabel2.Text = ""
                    ToolStripStatusLabel2.BackColor = System.Drawing.Color.White
                    ToolStripStatusLabel1.Text = "NG"

                    If Devicechk(DevNo) = -1 Then
                        MainDisplay()
                    End If

                    If SelCh = DevNo Then                   '表示選択CH
                        'エラーメッセージ
                        GrbErr1.Visible = True
                        Label13.Text = My.Resources.msg492        '通信異常
                        Label13.BackColor = System.Drawing.Color.Red
                        GroupBox2.Visible = False
                        TabControl3.Visible = False
                    End If

                    If SelCh2 = DevNo Then                   '表示選択CH
                        'エラーメッセージ
                        GrbErr2.Visible = True
                        TabControl4.Visible = False
                    End If

                    If SelCh3 = DevNo Then                   '表示選択CH
                        'エラーメッセージ
                        SubDisp_Set.GrbErr.Visible = True
                        SubDisp_Set.Label2.Text = My.Resources.msg492       '通信異常
                        SubDisp_Set.Label2.BackColor = Color.Red
                        SubDisp_Set.TabControl1.Visible = False
                    End If

                    Devicechk(DevNo) = -1                           '通信状態フラグNG
                    Dummy_flg(DevNo) = False                        'ダミーフラグ状態

            End Select

            ' This runs after every non-demo poll whose command code is 0A06, whatever the reply
            ' was. statecomchk therefore sees the Devicechk and ErrSW values just written.
            If ReadComNo = "0A06" Then
                '状態
                statecomchk(DevNo)
            End If
        End If
    End Sub


    '【機能】 ボタンに対応する機器データを表示更新する
    '【引数】 なし
    '【戻値】 なし
    '【備考】 ボタンは20個
    Private Sub MainDispSet()
        Dim i As Integer
        Dim cnt As Short
        Dim mul As Integer
        Dim TimeUnit As String

        ' Covers the 20 devices of page tabNo2. For example, tabNo2 = 2 gives i = 40 to 59,
        ' written to grid rows 0 to 19.
        For i = 0 + (20 * tabNo2) To 19 + (20 * tabNo2)

            ' The handler is re-armed on each pass. A runtime error inside the loop jumps to
            ' STOP_MAINDISP1, whose Resume Next continues with the following statement, so the
            ' rest of the page is still drawn.
            On Error GoTo STOP_MAINDISP1

            ' Row in the 20-row grid that device i occupies on its page.
            mul = i Mod 20

            With DataGridView1

                If tabNo2 = Fix(i / 20) Then
                    ' Devicechk values 1 and 2 are drawn as live devices, -1 as failed and 0 as an
                    ' empty slot. Any other value leaves the row as it was.
                    If Devicechk(i) = 1 Or Devicechk(i) = 2 Then
                        '485通信
                        If 20 * tabNo2 + mul <= 95 Then
                            ' Channel names are written only for indices up to 95.
                            .Rows(mul).Cells(0).Value = Chname(20 * tabNo2 + mul)
                        End If
                        ' ACx15A = 0 labels the two output cells OUT1/OUT2; any other value labels
                        ' them OPEN/CLOSE.
                        If ACx15A(i) = 0 Then
                            .Rows(mul).Cells(OUT1).Value = "OUT1"
                            .Rows(mul).Cells(OUT2).Value = "OUT2"
                        Else
                            .Rows(mul).Cells(OUT1).Value = "OPEN"
                            .Rows(mul).Cells(OUT2).Value = "CLOSE"
                        End If

                        ' MonSTATUS1 bits &H1 and &H2 light the OUT1 and OUT2 cells in co13 and
                        ' co14.
                        If MonSTATUS1(i) And &H1 Then
                            .Rows(mul).Cells(OUT1).Style.BackColor = co13
                        Else
                            .Rows(mul).Cells(OUT1).Style.BackColor = System.Drawing.Color.White
                        End If

                        If MonSTATUS1(i) And &H2 Then
                            .Rows(mul).Cells(OUT2).Style.BackColor = co14
                        Else
                            .Rows(mul).Cells(OUT2).Style.BackColor = System.Drawing.Color.White
                        End If

                        .Rows(mul).Cells(0).Style.BackColor = System.Drawing.Color.White

                        '押下時間
                        If MonSTATUS2(i) And &H1000 Then
                            ' The unit suffix is " M" when MonTIME2 is 0 and " S" for any other
                            ' value. The time text itself is built only in program mode (bit
                            ' &H1000).
                            If MonTIME2(i) = 0 Then
                                TimeUnit = " M"
                            Else
                                TimeUnit = " S"
                            End If

                            ' At 60 or above the value is split into two parts. For example, 125 gives
                            ' 125 \ 60 = 2 and 125 Mod 60 = 5, shown as "2:05". Values below
                            ' 60 are shown as 00:ss, so 7 becomes "00:07".
                            If MonTIME(i) >= 60 Then
                                ' ReadTime1 and ReadTime2 are fields shared with the rest of the
                                ' class, not locals, so they keep the last device's values after
                                ' the loop.
                                ReadTime1 = MonTIME(i) \ 60
                                ReadTime2 = MonTIME(i) Mod 60

                                If ReadTime2 < 10 Then
                                    .Rows(mul).Cells(4).Value = Format(ReadTime1) & ":0" & Format(ReadTime2) & TimeUnit
                                Else
                                    .Rows(mul).Cells(4).Value = Format(ReadTime1) & ":" & Format(ReadTime2) & TimeUnit
                                End If

                                .Rows(mul).Cells(4).Style.BackColor = System.Drawing.Color.White
                            Else
                                If MonTIME(i) < 10 Then
                                    .Rows(mul).Cells(4).Value = "00:0" & Format(MonTIME(i)) & TimeUnit
                                Else
                                    .Rows(mul).Cells(4).Value = "00:" & Format(MonTIME(i)) & TimeUnit
                                End If
                                .Rows(mul).Cells(4).Style.BackColor = System.Drawing.Color.White
                            End If
                        Else
                            .Rows(mul).Cells(4).Style.BackColor = System.Drawing.Color.White
                            .Rows(mul).Cells(4).Value = ""
                        End If

                        'UP/DOWN/位置データ
                        If MonSTATUS1(i) And &H200 Then
                        Else
                            If MonSTATUS1(i) And &H400 Then
                            Else
                                If MonSTATUS1(i) And &H4000 Then
                                Else
                                    ' Position text from command 109 is refreshed only when none
                                    ' of bits &H200, &H400 and &H4000 is set. With only &H4000
                                    ' set, the cell keeps its previous value.
                                    .Rows(mul).Cells(2).Value = MakeTextdata(i, 109)
                                End If
                            End If
                        End If

                        ' Bits &H200 and &H400 each replace the value with red dashes and light UP
                        ' or DOWN. If both are set, the &H400 block runs last, so DOWN ends lit
                        ' and UP ends white.
                        If MonSTATUS1(i) And &H200 Then
                            .Rows(mul).Cells(UP).Style.BackColor = co1
                            .Rows(mul).Cells(DOWN).Style.BackColor = System.Drawing.Color.White

                            .Rows(mul).Cells(2).Style.BackColor = System.Drawing.Color.White
                            .Rows(mul).Cells(2).Style.ForeColor = System.Drawing.Color.Red

                            .Rows(mul).Cells(2).Value = "-----"
                        End If

                        If MonSTATUS1(i) And &H400 Then
                            .Rows(mul).Cells(UP).Style.BackColor = System.Drawing.Color.White
                            .Rows(mul).Cells(DOWN).Style.BackColor = co2

                            .Rows(mul).Cells(2).Style.BackColor = System.Drawing.Color.White
                            .Rows(mul).Cells(2).Style.ForeColor = System.Drawing.Color.Red

                            .Rows(mul).Cells(2).Value = "-----"
                        End If

                        If MonSTATUS1(i) And &H200 Then
                        Else
                            If MonSTATUS1(i) And &H400 Then
                            Else
                                ' With neither direction bit set, both direction cells are white
                                ' and the refreshed value is drawn in fuchsia.
                                .Rows(mul).Cells(UP).Style.BackColor = System.Drawing.Color.White
                                .Rows(mul).Cells(DOWN).Style.BackColor = System.Drawing.Color.White

                                .Rows(mul).Cells(2).Style.BackColor = System.Drawing.Color.White
                                .Rows(mul).Cells(2).Style.ForeColor = System.Drawing.Color.Fuchsia
                            End If
                        End If

                        'ＡＬＭ１（ERD)
                        If MonSTATUS1(i) And &H4 Then
                            ' Alarm and input bits each map to one fixed column (8 to 11, EVT5, 7
                            ' and 15 to 18). A set bit paints that column in its own colour from
                            ' co3 to co12; a clear bit paints it white.
                            .Rows(mul).Cells(8).Style.BackColor = co7
                        Else
                            .Rows(mul).Cells(8).Style.BackColor = System.Drawing.Color.White
                        End If

                        'ＡＬＭ２（SND)
                        If MonSTATUS1(i) And &H8 Then
                            .Rows(mul).Cells(9).Style.BackColor = co8
                        Else
                            .Rows(mul).Cells(9).Style.BackColor = System.Drawing.Color.White
                        End If

                        'ＡＬＭ３（RUN/BUSY)
                        If MonSTATUS1(i) And &H10 Then
                            .Rows(mul).Cells(10).Style.BackColor = co9
                        Else
                            .Rows(mul).Cells(10).Style.BackColor = System.Drawing.Color.White
                        End If

                        'ＡＬＭ４（SETEND/INPEND)
                        If MonSTATUS1(i) And &H20 Then
                            .Rows(mul).Cells(11).Style.BackColor = co10
                        Else
                            .Rows(mul).Cells(11).Style.BackColor = System.Drawing.Color.White
                        End If

                        '保持モード（HOLD)
                        If MonSTATUS1(i) And &H40 Then
                            .Rows(mul).Cells(EVT5).Style.BackColor = co11
                        Else
                            .Rows(mul).Cells(EVT5).Style.BackColor = System.Drawing.Color.White
                        End If

                        '原点復帰信号()
                        If MonSTATUS1(i) And &H2000 Then
                            .Rows(mul).Cells(7).Style.BackColor = co12
                        Else
                            .Rows(mul).Cells(7).Style.BackColor = System.Drawing.Color.White
                        End If

                        '位置決め完了（IN1)
                        If MonSTATUS2(i) And &H1 Then
                            .Rows(mul).Cells(15).Style.BackColor = co3
                        Else
                            .Rows(mul).Cells(15).Style.BackColor = System.Drawing.Color.White
                        End If

                        '位置決め完了（IN2)
                        If MonSTATUS2(i) And &H2 Then
                            .Rows(mul).Cells(16).Style.BackColor = co4
                        Else
                            .Rows(mul).Cells(16).Style.BackColor = System.Drawing.Color.White
                        End If

                        '入力動作完了（INP3)
                        If MonSTATUS2(i) And &H4 Then
                            .Rows(mul).Cells(17).Style.BackColor = co5
                        Else
                            .Rows(mul).Cells(17).Style.BackColor = System.Drawing.Color.White
                        End If

                        '入力動作完了（INP4)
                        If MonSTATUS2(i) And &H8 Then
                            .Rows(mul).Cells(18).Style.BackColor = co6
                        Else
                            .Rows(mul).Cells(18).Style.BackColor = System.Drawing.Color.White
                        End If

                        ' Column 3 is reset to green on white on every pass, before its text is
                        ' chosen.
                        .Rows(mul).Cells(3).Style.BackColor = System.Drawing.Color.White
                        .Rows(mul).Cells(3).Style.ForeColor = System.Drawing.Color.Green
                        '動作状態
                        If MonSTATUS1(i) And &H800 Then

                            ' Bit &H800 takes precedence over program mode. Otherwise the text
                            ' comes from command 112 when &H1000 and &H2000 are both set, is blank
                            ' when only &H1000 is set, and comes from command 1 in manual mode.
                            ' This mirrors the 112-or-1 choice ReadPara's case 3 makes on bit
                            ' &H1000.
                            .Rows(mul).Cells(3).Value = "OFF"
                        ElseIf MonSTATUS2(i) And &H1000 Then
                            '番組
                            If MonSTATUS2(i) And &H2000 Then
                                .Rows(mul).Cells(3).Value = MakeTextdata(i, 112)
                            Else
                                .Rows(mul).Cells(3).Value = ""
                            End If
                        Else
                            '手動
                            .Rows(mul).Cells(3).Value = MakeTextdata(i, 1)
                        End If

                        '力役率
                        If MonSTATUS2(i) And &H1000 Then
                            '番組
                            If MonSTATUS2(i) And &H2000 Then
                                .Rows(mul).Cells(1).Style.BackColor = System.Drawing.Color.White
                                ' One space fewer is used when the value is above 10, so the
                                ' digits line up. "12" gives "RUN  12", while "7" and "10" both
                                ' get three spaces. CInt requires the text to be numeric.
                                If CInt(MakeTextdata(i, 114)) > 10 Then
                                    .Rows(mul).Cells(1).Style.BackColor = System.Drawing.Color.White
                                    .Rows(mul).Cells(1).Value = "RUN  " & MakeTextdata(i, 114)
                                Else
                                    .Rows(mul).Cells(1).Style.BackColor = System.Drawing.Color.White
                                    .Rows(mul).Cells(1).Value = "RUN   " & MakeTextdata(i, 114)
                                End If

                                ' Bit &H4000 overwrites the RUN text just written with WAIT, using
                                ' the same padding rule.
                                If MonSTATUS2(i) And &H4000 Then
                                    If CInt(MakeTextdata(i, 114)) > 10 Then
                                        .Rows(mul).Cells(1).Style.BackColor = System.Drawing.Color.White
                                        .Rows(mul).Cells(1).Value = "WAIT " & MakeTextdata(i, 114)
                                    Else
                                        .Rows(mul).Cells(1).Style.BackColor = System.Drawing.Color.White
                                        .Rows(mul).Cells(1).Value = "WAIT  " & MakeTextdata(i, 114)
                                    End If

                                End If

                            Else
                                ' In program mode, a device that is not running (bit &H2000 clear)
                                ' shows STANDBY. Manual mode leaves the cell blank.
                                .Rows(mul).Cells(1).Style.BackColor = System.Drawing.Color.White
                                .Rows(mul).Cells(1).Value = "STANDBY"
                            End If
                        Else
                            .Rows(mul).Cells(1).Style.BackColor = System.Drawing.Color.White
                            .Rows(mul).Cells(1).Value = ""
                        End If

                    ElseIf Devicechk(i) = -1 Then
                        '通信異常
                        If 20 * tabNo2 + mul <= 95 Then
                            .Rows(mul).Cells(0).Value = Chname(20 * tabNo2 + mul)
                        End If
                        ' A failed device keeps its name and shows Errmsg001 in column 1. It
                        ' blanks columns 2 to 4 and paints columns 0 to EI4 black on co15.
                        .Rows(mul).Cells(1).Value = My.Resources.Errmsg001
                        .Rows(mul).Cells(2).Value = ""
                        .Rows(mul).Cells(3).Value = ""
                        .Rows(mul).Cells(4).Value = ""
                        For cnt = 0 To EI4
                            .Rows(mul).Cells(cnt).Style.ForeColor = System.Drawing.Color.Black
                            .Rows(mul).Cells(cnt).Style.BackColor = co15
                        Next
                    ElseIf Devicechk(i) = 0 Then
                        ' An unused slot has all its text blanked and its backgrounds set to
                        ' white. Foreground colours are left as they were.
                        .Rows(mul).Cells(0).Value = ""
                        .Rows(mul).Cells(1).Value = ""
                        .Rows(mul).Cells(2).Value = ""
                        .Rows(mul).Cells(3).Value = ""
                        .Rows(mul).Cells(4).Value = ""
                        For cnt = 0 To EI4
                            .Rows(mul).Cells(cnt).Style.BackColor = System.Drawing.Color.White
                        Next
                    End If
                End If
                ' The loop stops after index 94. On page tabNo2 = 4 only rows 0 to 14 (i = 80 to
                ' 94) are refreshed, and rows 15 to 19 keep their old contents.
                If i = 94 Then
                    Exit For
                End If
            End With
        Next
        ' Forces the grid to repaint with all the cell changes made above.
        DataGridView1.Invalidate()
        ' Exit Sub keeps the normal path from falling into the error label.
        Exit Sub
STOP_MAINDISP1:
        ' Resumes at the statement after the one that raised the error, so cells that fail are
        ' simply left unchanged.
        Resume Next
    End Sub

End Class
