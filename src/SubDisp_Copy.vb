''' <summary>
''' Copies device parameters from one channel to another while a progress dialog is shown. Load
''' fills both combo boxes with the names of channels whose Devicechk entry is nonzero. The two
''' selection handlers turn the chosen names back into channel indices: DevCh is the source and
''' DevCh2 the destination. On execute, ReadDevPara fills the source row of SetDevPara address by
''' address, and WriteDevPara then sends those values through CopyPara, which reads from DevCh and
''' sends to DevCh2 whatever DevNo its caller holds, so the read must run first. When Demoflg is
''' nonzero both steps copy through the SetData table instead of the link.
''' </summary>
Public Class SubDisp_Copy

    '----  概  要  ----------------------------------------------------------------------------------------
    '   パラメータコピー画面を処理する
    '------------------------------------------------------------------------------------------------------

    Dim DevCh As Integer                                        'ＣＨ
    Dim DevCh2 As Integer                                       'ＣＨ2
    ''' <summary>
    ''' Buffer with one row per channel (0 to 95) and one column per parameter address, filled by
    ''' CopyRead and consumed by CopyPara; an address the read skips or fails on keeps whatever
    ''' value it held before.
    ''' </summary>
    Dim SetDevPara(95, AdrNo) As Short                          '設定機器のパラメータの内容

    '初期ロード
    Private Sub SubDisp_Copy_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        Dim cnt As Integer

        '"読み込み中"の１％表示を進める
        ReadDisp.WaitBar.Minimum = 0
        ' Twice AdrNo because the read moves the bar through 1 to AdrNo+1 and the write through
        ' AdrNo+1 to 2*AdrNo.
        ReadDisp.WaitBar.Maximum = AdrNo * 2

        CmbCH.Items.Clear()
        CmbCH2.Items.Clear()

        ' Only registered channels are added, so a combo index is not a channel number and the
        ' handlers recover the channel by name; setting index 0 on the first add fires the
        ' handler, so both channels start at the first registered channel.
        For cnt = 0 To 94
            If Devicechk(cnt) <> 0 Then
                CmbCH.Items.Add(Chname(cnt))
                CmbCH2.Items.Add(Chname(cnt))
                If CmbCH.SelectedIndex = -1 Then
                    CmbCH.SelectedIndex = 0
                End If
                If CmbCH2.SelectedIndex = -1 Then
                    CmbCH2.SelectedIndex = 0
                End If
            End If
        Next cnt

    End Sub

    'コンボボックス変更
    Private Sub CmbCH_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbCH.SelectedIndexChanged
        Dim cnt As Integer

        ' Scans every name; if two channels share a name the last match wins, and if none matches
        ' DevCh keeps its previous value.
        For cnt = 0 To 94
            If CmbCH.Text = Chname(cnt) Then
                If DevCh <> cnt Then
                    DevCh = cnt
                End If
            End If
        Next cnt

    End Sub

    'コンボボックス変更
    Private Sub CmbCH2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbCH2.SelectedIndexChanged
        Dim cnt As Integer

        ' Same name lookup as for the source combo, setting the destination channel DevCh2.
        For cnt = 0 To 94
            If CmbCH2.Text = Chname(cnt) Then
                If DevCh2 <> cnt Then
                    DevCh2 = cnt
                End If
            End If
        Next cnt

    End Sub


    'パラメータ読込処理
    Private Sub ReadDevPara(ByVal DevNo As Short)

        On Error GoTo ReadParaErr

        ' Some cases advance the loop variable to skip the addresses that follow, and Next adds
        ' one more: at 3 with ACx15A=1 it becomes 7 and Next moves to 8, so 4 to 7 are not read.
        ' These skip sets match the addresses WriteDevPara sends only when ACx15A is 0.
        For Kiki_CopyNo = 1 To AdrNo

            If Demoflg = 0 Then
                'アイドリング
                Application.DoEvents()

                Select Case Kiki_CopyNo
                    Case 3
                        CopyRead(DevNo, Kiki_CopyNo)
                        If ACx15A(DevNo) = 1 Then
                            Kiki_CopyNo = Kiki_CopyNo + 4
                        End If
                    Case 14, 38
                        CopyRead(DevNo, Kiki_CopyNo)
                        If ACx15A(DevNo) = 1 Then
                            Kiki_CopyNo = Kiki_CopyNo + 1
                        End If
                    Case 26, 44
                        CopyRead(DevNo, Kiki_CopyNo)
                        If ACx15A(DevNo) = 1 Then
                            Kiki_CopyNo = Kiki_CopyNo + 2
                        End If
                    Case 31
                        CopyRead(DevNo, Kiki_CopyNo)
                        If ACx15A(DevNo) = 1 Then
                            Kiki_CopyNo = Kiki_CopyNo + 5
                        End If
                    Case 51
                        CopyRead(DevNo, Kiki_CopyNo)
                        If ACx15A(DevNo) = 1 Then
                            Kiki_CopyNo = Kiki_CopyNo + 6
                        End If
                    Case 67
                        CopyRead(DevNo, Kiki_CopyNo)
                        If ACx15A(DevNo) = 1 Then
                            Kiki_CopyNo = Kiki_CopyNo + 3
                        End If
                    ' Whether 101 is read depends on the value just read for 100: a 0 skips 101.
                    Case 100
                        CopyRead(DevNo, Kiki_CopyNo)
                        If SetDevPara(DevNo, Kiki_CopyNo) = 0 Then
                            Kiki_CopyNo = Kiki_CopyNo + 1
                        End If
                    ' Reverse of the other cases: with ACx15A=0 the variable moves to 108, so 103
                    ' to 108 are not read, matching the write, which sends 103 to 107 only when
                    ' ACx15A is 1.
                    Case 102
                        CopyRead(DevNo, Kiki_CopyNo)
                        If ACx15A(DevNo) = 0 Then
                            Kiki_CopyNo = Kiki_CopyNo + 6
                        End If
                    Case 107
                        CopyRead(DevNo, Kiki_CopyNo)
                        ' Address 108 is always skipped; WriteDevPara never sends it.
                        Kiki_CopyNo = Kiki_CopyNo + 1
                    Case 110
                        CopyRead(DevNo, Kiki_CopyNo)
                        If ACx15A(DevNo) = 1 Then
                            Kiki_CopyNo = Kiki_CopyNo + 1
                        End If
                    Case 116
                        CopyRead(DevNo, Kiki_CopyNo)
                        If ACx15A(DevNo) = 1 Then
                            Kiki_CopyNo = Kiki_CopyNo + 2
                        End If
                    ' Blocks 13 addresses apart, each skipping its next four when ACx15A=1; for
                    ' example 140 skips 141 to 144.
                    Case 127, 140, 153, 166, 179, 192, 205, 218, 231, 244, 257, 270, 283, 296, 309
                        CopyRead(DevNo, Kiki_CopyNo)
                        If ACx15A(DevNo) = 1 Then
                            Kiki_CopyNo = Kiki_CopyNo + 4
                        End If
                    Case 319, 327, 335, 343, 351
                        CopyRead(DevNo, Kiki_CopyNo)
                        If ACx15A(DevNo) = 1 Then
                            Kiki_CopyNo = Kiki_CopyNo + 1
                        End If
                    ' Skips 358 and 359 when ACx15A is 0, the only case in which the write leaves
                    ' them out.
                    Case 357
                        CopyRead(DevNo, Kiki_CopyNo)
                        If ACx15A(DevNo) = 0 Then
                            Kiki_CopyNo = Kiki_CopyNo + 2
                        End If
                    Case Else
                        CopyRead(DevNo, Kiki_CopyNo)
                End Select

            Else
                ' The demo path copies every address from SetData and applies none of the skips.
                SetDevPara(DevNo, Kiki_CopyNo) = SetData(DevNo, Kiki_CopyNo)
            End If

            ' The bar jumps forward when addresses are skipped, because it follows the loop
            ' variable.
            ReadDisp.WaitBar.Value = Kiki_CopyNo + 1

        Next Kiki_CopyNo

        ' The counter is shared outside this method, so it is reset once the loop ends.
        Kiki_CopyNo = 0

        Exit Sub
' Any error resumes at the following statement, so one failing address does not stop the loop.
ReadParaErr:
        Resume Next
    End Sub

    Sub CopyRead(ByVal DevNo As Short, ByVal Kiki_CopyNo As Short)
        Dim Cd As String
        Dim Buf As String
        Dim Retc As String

        If Demoflg = 0 Then
            ' Four-digit hex address, e.g. CommandAdr 0x1A gives "1A", then "00001A", then "001A".
            Cd = Strings.Right("0000" & Hex$(CommandAdr(Kiki_CopyNo)), 4)
            ' The device is addressed by the character 32+DevNo, so DevNo 1 sends "!".
            Retc = Sendcomm(Chr(32 + DevNo), " ", " ", Cd, "", 3)
            Buf = Strings.Left(Retc, 1)
            ' Only a reply starting with ACKN stores data; any other reply leaves the buffer entry
            ' as it was.
            Select Case Buf
                Case ACKN
                    ' The reply's data field is parsed as hexadecimal.
                    SetDevPara(DevNo, Kiki_CopyNo) = Val("&H" & ACxCom.GetNData(Retc, 1))
            End Select
        Else
            SetDevPara(DevNo, Kiki_CopyNo) = SetData(DevNo, Kiki_CopyNo)
        End If

    End Sub

    'パラメータ書込処理
    Private Sub WriteDevPara(ByVal DevNo As Integer)
        Dim Type1Kiki_No() As Short
        Dim ComNo As Short
        Dim ACAdr As Short

        ' These nine addresses are sent first, in this order, before the main loop; the main
        ' loop's empty case keeps them from being sent twice.
        ReDim Type1Kiki_No(8)
        Type1Kiki_No(0) = 26
        Type1Kiki_No(1) = 22
        Type1Kiki_No(2) = 23
        Type1Kiki_No(3) = 44
        Type1Kiki_No(4) = 45
        Type1Kiki_No(5) = 46
        Type1Kiki_No(6) = 47
        Type1Kiki_No(7) = 48
        Type1Kiki_No(8) = 84

        For ComNo = 0 To 8
            'アイドリング
            Application.DoEvents()

            ' Indices 4 and 5 are addresses 45 and 46, sent only when ACx15A is 0, matching the
            ' read's skip after 44.
            Select Case ComNo
                Case 4, 5
                    If ACx15A(DevNo) = 0 Then
                        CopyPara(Type1Kiki_No(ComNo))
                    End If
                Case Else
                    CopyPara(Type1Kiki_No(ComNo))
            End Select
        Next ComNo

        For ComNo = 1 To AdrNo
            'アイドリング
            Application.DoEvents()

            Select Case ComNo
                Case 26, 22, 23, 44, 45, 46, 47, 48, 84
                ' Addresses the read skips when ACx15A=1, so they are sent only for ACx15A=0.
                Case 4, 5, 6, 7, 15, 27, 28, 32, 33, 34, 35, 36, 39, _
                        52, 53, 54, 55, 56, 57, 68, 69, 70, _
                        128, 129, 130, 131, 141, 142, 143, 144, _
                        154, 155, 156, 157, 167, 168, 169, 170, _
                        180, 181, 182, 183, 193, 194, 195, 196, _
                        206, 207, 208, 209, 219, 220, 221, 222, _
                        232, 233, 234, 235, 245, 246, 247, 248, _
                        258, 259, 260, 261, 271, 272, 273, 274, _
                        284, 285, 286, 287, 297, 298, 299, 300, _
                        310, 311, 312, 313, 320, 328, 336, 344, 352
                    If ACx15A(DevNo) = 0 Then
                        CopyPara(ComNo)
                    End If
                ' ACAdr takes bit 2048 of the destination's MonSTATUS2; 100 is sent only when
                ' SetData(DevNo,100) differs from it, e.g. bit set and SetData 0 sends it.
                Case 100
                    If (MonSTATUS2(DevNo) And 2048) = 2048 Then
                        ACAdr = 1
                    Else
                        ACAdr = 0
                    End If
                    If SetData(DevNo, 100) <> ACAdr Then
                        CopyPara(ComNo)
                    End If
                Case 101
                    ' 101 is sent only when the destination's stored value for 100 is 1.
                    If SetData(DevNo, 100) = 1 Then
                        CopyPara(ComNo)
                    End If
                Case 103, 104, 105, 106, 107
                    If ACx15A(DevNo) = 1 Then
                        CopyPara(ComNo)
                    End If
                ' Addresses 108 to 122 are never sent by this routine.
                Case 108
                Case 109, 110, 111, 112, 113, 114, 115, 116, 117, 118, 119, 120, 121, 122
                Case 358, 359
                    If ACx15A(DevNo) = 1 Then
                        CopyPara(ComNo)
                    End If
                Case Else
                    CopyPara(ComNo)
            End Select
            ' Second half of the progress bar.
            ReadDisp.WaitBar.Value = AdrNo + ComNo
        Next ComNo

    End Sub

    Sub CopyPara(ByVal ComNo As Short)
        Dim Cr As String
        Dim Cd As String
        Dim Buf As String
        Dim Retc As String

        ' Same bit 8192 check that MyBtn_Click makes before starting, here tested again before
        ' every address.
        If (MonSTATUS1(DevCh) And 8192) = 8192 Then
            Exit Sub
        End If

        ' Address 21 gets a 2500 timeout; every other call resets it to Timeout, so the longer
        ' value does not persist.
        If ComNo = 21 Then
            ACxCom.TimeOut = 2500
        Else
            ACxCom.TimeOut = Timeout
        End If
        If Demoflg = 0 Then
            Cd = Strings.Right("0000" & Hex$(CommandAdr(ComNo)), 4)
            ' Hex$ of a Short gives at most four digits, e.g. 300 gives "012C" and -1 gives
            ' "FFFF".
            Cr = Strings.Right("0000" & Hex$(SetDevPara(DevCh, ComNo)), 4)
            ' "P" in the third argument distinguishes this send from CopyRead, which passes " ".
            Retc = Sendcomm(Chr(32 + DevCh2), " ", "P", Cd, Cr, 3)
            Buf = Strings.Left(Retc, 1)
            Select Case Buf
                Case ACKN
                    datachangeflg = 1
                Case NACKN
                    ' A NACK whose third character is "5" reveals GroupBox2 on the main screen and
                    ' beeps; any other NACK is ignored.
                    If (Mid$(Retc, 3, 1) = "5") Then
                        MainDisp.GroupBox2.Visible = True
                        Beep()
                    End If
                Case Else
                    Beep()
            End Select
        Else
            ' The demo path writes straight into the destination's SetData row.
            SetData(DevCh2, ComNo) = SetDevPara(DevCh, ComNo)
        End If

    End Sub

    '実行クリック時の処理
    Private Sub MyBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExe.Click, BtnCancel.Click

        Dim ret As String
        Dim ACAdr As Integer
        Dim ComNo As Integer

        ' BtnExe and BtnCancel share this handler; Cancel skips straight to restoring the timer
        ' and closing.
        If sender Is BtnExe Then
            '"実行"ボタンを押した場合

            If (MonSTATUS1(DevCh) And 8192) = 8192 Then
                ' Returning here skips Me.Close, so the form stays open for another choice.
                MsgBox(My.Resources.msg498, vbOKOnly + vbExclamation)
                Exit Sub
            End If
            ' The copy is refused only when bits 4096 and 8192 are both set.
            If (MonSTATUS2(DevCh) And 4096) = 4096 And (MonSTATUS2(DevCh) And 8192) = 8192 Then
                MsgBox(My.Resources.msg499, vbOKOnly + vbExclamation)
                Exit Sub
            End If

            ret = My.Resources.msg027
            ret = MsgBox(ret, vbYesNo + vbQuestion)
            If ret = vbYes Then
                '"読み込み中"の１％表示を進める
                ReadDisp.WaitBar.Minimum = 0
                ReadDisp.WaitBar.Maximum = AdrNo * 2
                ReadDisp.WaitBar.Value = 0
                '１秒毎のサンプリング(通信)を停止
                MainDisp.Timer1.Enabled = False
                'ボタンを使用不可
                BtnExe.Enabled = False
                BtnCancel.Enabled = False
                '処理中に表示するフォームのread_flg
                ReadState = 3
                ReadDisp.Show()
                ReadDisp.Refresh()
                'フォームを使用不可
                MainDisp.Enabled = False
                ' The sampling timer, buttons and other forms are disabled before
                ' ReadDevPara(DevCh) and WriteDevPara(DevCh2) run in that order, and re-enabled
                ' afterwards.
                SubDisp_Set.Enabled = False
                'パラメータ読込処理
                ReadDevPara(DevCh)
                'パラメータ書込処理
                WriteDevPara(DevCh2)

                'フォームを使用可
                MainDisp.Enabled = True
                SubDisp_Set.Enabled = True
                ReadDisp.Close()
                '１秒毎のサンプリング(通信)を実行
                BtnExe.Enabled = True
                BtnCancel.Enabled = True
                MainDisp.Timer1.Enabled = True

                MsgBox(My.Resources.msg028, vbOKOnly + vbInformation, My.Resources.msg029)
                ' Clears the destination's SetDataRead entry once its parameters have been
                ' changed.
                SetDataRead(DevCh2) = 0
                'もし表示中の機器と同じなら再読み込み
                If DevCh2 = SelCh Or DevCh2 = SelCh2 Or DevCh2 = SelCh3 Then
                    ' The destination is read again only when it is one of the channels on display
                    ' (SelCh, SelCh2 or SelCh3).
                    ReadDisp.WaitBar.Maximum = ComNo * AdrNo
                    '処理中に表示するフォームのread_flg
                    ReadState = 0
                    ReadDisp.Show()
                    ReadDisp.Refresh()
                    'フォームを使用不可
                    MainDisp.Enabled = False
                    SubDisp_Set.Enabled = False
                    'パラメータ読込処理
                    ComNo = 1
                    ACAdr = 0
                    ' Setdata_read is given the destination channel, ComNo 1 and ACAdr 0.
                    Setdata_read(DevCh2, ComNo, ACAdr)
                    'フォームを使用可
                    MainDisp.Enabled = True
                    SubDisp_Set.Enabled = True
                    ReadDisp.Close()
                    datachangeflg = 1
                End If
            End If
        End If

        ' Restores the sampling timer on the Cancel path and after the copy.
        If MainDisp.Timer1.Enabled = False Then
            MainDisp.Timer1.Enabled = True
        End If

        Me.Close()
    End Sub

End Class
