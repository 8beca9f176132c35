' Runs the form's polling cycle against the connected devices and keeps the display in step with
' what each device reports. Each Timer1 tick acts on ACx_INT.CommState: it checks the device at
' ReDevNo, saves the per-device status list to Devicechk.dat, applies settings, or polls one
' parameter group from the current device and then moves to the next active one. ACx_INT.Devicechk
' is shared by every method here: 1 marks a device that gave a supported version, -1 a device kept
' in the list without that confirmation, and 0 a device that is left out. SelectDispItem probes
' all listed devices again, and rebuilds the channel combo boxes only when that list changed.
' MainDisplay and Tanei refresh the panels and unit labels from ACx_INT.SetData.
Imports ShinkoComm_V100
Imports System.IO

Partial Public Class MainDisp
    Inherits System.Windows.Forms.Form

    '----------------------------
    ' ----- Timer1.Tickイベント -----
    '----------------------------
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        Dim RE As String            '受信文字
        Dim Ptn As Integer          ' Ptn 0: R, 1:H(dec), 2:H(Hex) , 3: AT , 4: 0101 1101(2) 
        Dim Data(15) As String      ' データエリア
        Dim TempInt As Integer      '
        Dim SD As Integer           ' Setting Device No
        Dim RD As Integer           ' Device number for Setting Data Table
        Dim DNo As Integer          ' Device number for Monitor DT Table
        Dim NN As String            ' File Name
        Dim buf As Integer          ' File buffer
        Dim WD As Integer
        Dim NewAttr As FileAttribute
        Dim DatAttr As FileAttribute

        ' TxRx_flg is raised for the whole tick and lowered at the end; CommState 3 leads to 4 and
        ' then 7, 5 leads to 3 or 7, 6 leads to 7, and 7 stays at 7 while it cycles through the
        ' devices; 8 and 9 do nothing.
        ACx_INT.TxRx_flg = True
        Select Case ACx_INT.CommState

            '-------------------------------------------------------------
            ' コマンドをPCに出力する
            '-------------------------------------------------------------
            Case 3
                ACx_INT.ReadState = 0
                ' The wait dialog is shown and refreshed before the blocking settings read, so it
                ' is drawn even though no messages are processed until the read returns.
                ReadDisp.Show()
                ReadDisp.Refresh()
                ' Both forms are disabled during the read, so the user cannot change a selection
                ' while SetData is being filled.
                Me.Enabled = False
                SubDisp_Set.Enabled = False
                ACx_INT.datachangeflg = True
                Ptn = 1
                SD = 0
                'BackUP code
                If ACx_INT.Devicechk(ACx_INT.SetDevNo) = 1 Then
                    ' Settings are reread only for a SetDevNo already confirmed as 1, using Ptn 1
                    ' and SD 0.
                    ACx_INT.Setdata_read(ACx_INT.SetDevNo, Ptn, SD)
                End If
                ' The unit labels and both displays are redrawn from the data just read, before
                ' the next device check starts.
                Tanei(ACx_INT.SelCh)
                Tanei2(ACx_INT.SelCh2)
                Display1()
                SubDisp_Set.Display1()
                Me.Enabled = True
                SubDisp_Set.Enabled = True
                ReadDisp.Close()
                Dim cmdstr As String
                Dim TempSt2 As String
                ' The address character is the device number offset by &H20, so device 0 is sent
                ' as a space and device 5 as Chr(37).
                cmdstr = ACx_INT.ACxCom.RWcomm(Chr(&H20 + ACx_INT.ReDevNo), " ", " ", "0000", "", 3, "", "")
                ' The first data field is parsed as hexadecimal, so a field of "00FF" gives 255.
                ACx_INT.RD_PRS_number = Val("&H" + ACx_INT.ACxCom.GetNData(cmdstr, 1))
                If ACx_INT.RD_PRS_number = 1461 Then
                    cmdstr = ACx_INT.ACxCom.RWcomm(Chr(&H20 + ACx_INT.ReDevNo), " ", " ", "0C00", "", 3, "", "")
                    Dim TempSt As String
                    ' Only the first two characters of the reply field count as the version, so
                    ' "01..." gives 1.
                    TempSt = Mid(ACx_INT.ACxCom.GetNData(cmdstr, 1), 1, 2)
                    ACx_INT.RD_VER_number = Val(TempSt)
                    If ACx_INT.RD_VER_number = 1 Or ACx_INT.RD_VER_number = 2 Then
                        TempSt2 = Dir("Devicechk.dat", FileAttribute.Normal)
                        ACx_INT.Devicechk(ACx_INT.ReDevNo) = 1
                    Else
                        Beep()
                        Beep()
                        ' The timer is stopped around the modal box, because MsgBox processes
                        ' messages and would otherwise let Tick run again inside this one.
                        Timer1.Enabled = False
                        TempSt2 = MsgBox(My.Resources.msg016 + Str(ACx_INT.ReDevNo) + My.Resources.msg013, MsgBoxStyle.OkOnly, My.Resources.msg007)
                        Timer1.Enabled = True
                        ' An unsupported version still keeps the device listed, as -1.
                        ACx_INT.Devicechk(ACx_INT.ReDevNo) = -1
                    End If
                ElseIf ACx_INT.RD_PRS_number = 0 Then
                    ' With DevFlg set, a device that answers 0 drops from 1 to -1 but is not
                    ' removed; without DevFlg it is removed (0).
                    If ACx_INT.DevFlg Then
                        If ACx_INT.Devicechk(ACx_INT.ReDevNo) <> 0 Then ACx_INT.Devicechk(ACx_INT.ReDevNo) = -1
                    Else
                        ACx_INT.Devicechk(ACx_INT.ReDevNo) = 0
                    End If
                Else : Beep() : Beep()
                    Timer1.Enabled = False
                    TempSt2 = MsgBox(My.Resources.msg016 + Str(ACx_INT.ReDevNo) + My.Resources.msg014, MsgBoxStyle.OkOnly, My.Resources.msg007)
                    Timer1.Enabled = True
                    ACx_INT.Devicechk(ACx_INT.ReDevNo) = -1
                End If

                'デバイスチェック終了
                ACx_INT.CommState = 4

                '-------------------------------------------------------------
                ' 履歴ファイルにデータを書き込み
                '-------------------------------------------------------------
            Case 4
                'Devicechk.datをGenerate時にReadOnlyにするように修正
                If File.Exists("Devicechk.dat") Then
                    ' Read-only is cleared first, because the file is left read-only after each
                    ' write and could not be opened for output otherwise.
                    NewAttr = DatAttr And Not FileAttribute.ReadOnly
                    File.SetAttributes("Devicechk.dat", CType(NewAttr, FileAttributes))
                End If
                ' Output mode replaces the whole file, so the file holds only the current list.
                buf = FreeFile()
                ' Open数指定が文字列を含んでいるため、IDEでエラー=>64bit設定で回避
                FileOpen(buf, "Devicechk.dat", OpenMode.Output)
                ' One line is written for each of devices 0 to 94, 95 lines in all, and -1 is
                ' written as -1 (SelectDispItem writes it as 1).
                For DNo = 0 To 94
                    WriteLine(buf, ACx_INT.Devicechk(DNo))
                Next DNo
                FileClose(buf)
                File.SetAttributes("Devicechk.dat", FileAttributes.ReadOnly)
                ' After saving, polling resumes in state 7.
                ACx_INT.CommState = 7

                '-------------------------------------------------------------
                ' 測定範囲等のデータをPCに出力する
                '-------------------------------------------------------------
            Case 5
                ACx_INT.SetPara(ACx_INT.SetDevNo)
                ' While SetNo is 21 and SetReadFlg is set, the state stays at 5 and SetPara runs
                ' again on the next tick; once the flag clears, the device is checked again
                ' through state 3.
                If ACx_INT.SetNo = 21 Then
                    If ACx_INT.SetReadFlg = False Then ACx_INT.CommState = 3
                Else
                    ACx_INT.CommState = 7
                    ' Any other SetNo goes straight back to polling and marks the lower panel for
                    ' a refresh.
                    ACx_INT.datachangeflg = True
                End If

                '-------------------------------------------------------------
                ' 表示用データをPCに出力する
                '-------------------------------------------------------------
            Case 6
                ReadPID(ACx_INT.ReDevNo)
                ACx_INT.CommState = 7

            Case 7
                ' データウェイト処理          
                ACx_INT.WaitData = 0
                ' The status label turns orange on every polling tick.
                ToolStripStatusLabel1.BackColor = Color.Orange
                ' A confirmed device whose FirstData is still 0 has its initial data loaded before
                ' its first parameter read.
                If ACx_INT.Devicechk(ACx_INT.ReDevNo) = 1 And ACx_INT.FirstData(ACx_INT.ReDevNo) = 0 Then
                    ' The full, blocking settings read happens only when the device is selected in
                    ' either combo box or a combo box is empty; otherwise the lighter
                    ' StartdataRead is used.
                    If (CmbCH.Text = ACx_INT.Chname(ACx_INT.ReDevNo)) Or _
                    (CmbCH2.Text = ACx_INT.Chname(ACx_INT.ReDevNo)) Or _
                    (CmbCH.Text = Nothing) Or (CmbCH2.Text = Nothing) Then
                        ReadDisp.Cursor = Cursors.WaitCursor
                        ACx_INT.ReadState = 0
                        ReadDisp.Show()
                        ReadDisp.Refresh()
                        Me.Enabled = False
                        SubDisp_Set.Enabled = False
                        Ptn = 1
                        SD = 0
                        ' The timer is stopped for the blocking read so that no tick can run again
                        ' on top of it.
                        Timer1.Enabled = False
                        'BackUp code
                        ACx_INT.Setdata_read(ACx_INT.ReDevNo, Ptn, SD)
                        Timer1.Enabled = True
                        ReadDisp.Cursor = Cursors.Default
                        Me.Enabled = True
                        SubDisp_Set.Enabled = True
                        ReadDisp.Close()
                        ACx_INT.datachangeflg = True
                    Else
                        ACx_INT.StartdataRead(ACx_INT.ReDevNo)
                    End If
                    ReadPara(ACx_INT.ReDevNo, ACx_INT.ReadNo)     ' Monitor 1
                ElseIf ACx_INT.Devicechk(ACx_INT.ReDevNo) = -1 Then
                    ReadPara(ACx_INT.ReDevNo, ACx_INT.ReadNo)     ' Monitor 2
                ElseIf ACx_INT.Setdatareadflg = True And ACx_INT.Devicechk(ACx_INT.ReDevNo) > 0 Then
                    ReadPara(ACx_INT.ReDevNo, ACx_INT.ReadNo)     ' Monitor 3
                ElseIf ACx_INT.Setdatareadflg = False And ACx_INT.Devicechk(ACx_INT.ReDevNo) <> 0 Then
                    ReadPara(ACx_INT.ReDevNo, ACx_INT.ReadNo)     ' Monitor 4
                End If
                ' The device only moves on when nothing in this tick has switched to state 3, so a
                ' device check starts from the same device.
                If ACx_INT.CommState <> 3 Then
                    ' ReDevNo moves to the next device whose status is not 0.
                    Do
                        ACx_INT.ReDevNo = ACx_INT.ReDevNo + 1
                    Loop Until (ACx_INT.Devicechk(ACx_INT.ReDevNo) <> 0) Or ACx_INT.ReDevNo > 94
                    ' When the scan runs past 94, for example from 93 to 95 with device 94 at 0,
                    ' it restarts at device 0 and moves ReadNo on, so ReadNo 11 becomes 12 and
                    ' then wraps to 0; device 0 is used even when its status is 0, and that tick
                    ' only moves on again.
                    If (ACx_INT.ReDevNo) > 94 Then
                        ACx_INT.ReDevNo = 0
                        ACx_INT.ReadNo = ACx_INT.ReadNo + 1
                        If ACx_INT.ReadNo > 11 Then ACx_INT.ReadNo = 0
                    End If
                End If

                ''------------------------------------------------------------
                '' Data Write 
                ''------------------------------------------------------------
            Case 8

                ''-------------------------------------------------------------
                '' Panel LOCK / Tss ON / OFF
                ''-------------------------------------------------------------
            Case 9


        End Select
        ' Lowered only when the selected case has finished.
        ACx_INT.TxRx_flg = False
    End Sub


    '----------------------
    '  MainDisplay
    '----------------------
    Sub MainDisplay()

        ' Tab 1 or 2 refreshes the upper settings panel; tab 0 shows memory data in the upper or
        ' lower area, depending on RadioButton1.
        If tabNo1 = 1 Or tabNo1 = 2 Then

            CHParaSet()    ' 上側のセッティングデータを表示する

        End If

        If tabNo1 = 0 Then
            If RadioButton1.Checked Then
                MainDispSet()    ' メモリーデータを上側に表示する
            Else
                MainDispSet2()    ' メモリーデータを下側に表示する
            End If
        End If
        'メモリー設定条件追加
        If ACx_INT.SetData(ACx_INT.SelCh2, 76) = 0 Then
            ' When the SelCh2 setting at index 76 is 0, MemorySet decides which memory tabs to
            ' show; otherwise all eight pages, 0 to 7, are made visible.
            MemorySet()
        Else
            TabControl5.Visible = True
            _tabPageManager.ChangeTabPageVisible(0, True)
            _tabPageManager.ChangeTabPageVisible(1, True)
            _tabPageManager.ChangeTabPageVisible(2, True)
            _tabPageManager.ChangeTabPageVisible(3, True)
            _tabPageManager.ChangeTabPageVisible(4, True)
            _tabPageManager.ChangeTabPageVisible(5, True)
            _tabPageManager.ChangeTabPageVisible(6, True)
            _tabPageManager.ChangeTabPageVisible(7, True)
        End If
        ' The trace settings are refreshed on every call, whatever tab is open.
        TraceParaSet()
        ' datachangeflg is only read here and not cleared, so the lower panel keeps refreshing
        ' until other code resets the flag.
        If ACx_INT.datachangeflg = True Then
            SubDisp_Set.CHParaSet()    ' 下側のセッティングデータを表示する
        End If
    End Sub


    '------------------------------------------
    '   SelectDispItem  コマンドを出さない
    '------------------------------------------
    Sub SelectDispItem()
        ' Probes every device listed as 1 or -1 with the same read commands used in Timer1_Tick
        ' case 3, writes the status list to Devicechk.dat unless in demo mode, and rebuilds the
        ' channel lists only if any status changed.
        Dim ChFlg As Boolean
        Dim Devflg As Boolean
        Dim DevCh As Short
        Dim TempData(95) As Short
        Dim buf As Integer
        Dim NN As String
        Dim RE As String
        Dim Data(15) As String      ' データエリア
        Dim Ptn As Integer          ' Ptn 0: R, 1:H(dec), 2:H(Hex) , 3: AT , 4: 0101 1101(2) 
        Dim cmdstr As String
        Dim WD As Integer
        Dim NewAttr As FileAttribute
        Dim DatAttr As FileAttribute
        '   Comboボックスをクリアーし、該当するデバイスを追加
        '-----------------------------------------------------------
        ChFlg = False
        Devflg = False
        DevCh = 0

        ' The statuses before probing are copied so that changes can be found afterwards.
        For DevCh = 0 To 94
            TempData(DevCh) = ACx_INT.Devicechk(DevCh)
        Next DevCh
        DevCh = 0
        Do
            ' The inner loop walks a run of consecutive listed devices; a device at 0 ends the
            ' run, and the outer loop steps past it.
            While ACx_INT.Devicechk(DevCh) = 1 Or ACx_INT.Devicechk(DevCh) = -1

                cmdstr = ACx_INT.ACxCom.RWcomm(Chr(DevCh + &H20), " ", " ", "0000", "", 3, "", "")
                Dim Ret As String
                Ret = Mid(cmdstr, 1, 1)
                ' Only a reply starting with ACK (Chr(6)) is parsed; any other reply keeps the
                ' device as -1.
                If Ret = Chr(6) Then
                    Dim TempSt As String
                    Dim TempSt2 As String
                    ACx_INT.RD_PRS_number = Val("&H" + ACx_INT.ACxCom.GetNData(cmdstr, 1))
                    If ACx_INT.RD_PRS_number = 1461 Then
                        cmdstr = ACx_INT.ACxCom.RWcomm(Chr(DevCh + &H20), " ", " ", "0C00", "", 3, "", "")
                        TempSt = Mid(ACx_INT.ACxCom.GetNData(cmdstr, 1), 1, 2)
                        ACx_INT.RD_VER_number = Val(TempSt)
                        If ACx_INT.RD_VER_number = 1 Or ACx_INT.RD_VER_number = 2 Then
                            ' Confirmed devices with version 1 or 2 are sent an extra "P" command
                            ' with data "5963" before being marked 1.
                            ACx_INT.ACxCom.RWcomm(Chr(DevCh + &H20), " ", "P", "0000", "5963", 3, "", "")
                            TempSt2 = Dir("Devicechk.dat", FileAttribute.Normal)
                            ACx_INT.Devicechk(DevCh) = 1
                            DevCh = DevCh + 1
                        Else
                            '            ADVシリーズではない場合の処理
                            Beep()
                            Beep()
                            ' Unlike the tick path, an unsupported version or an unknown value
                            ' removes the device (0), so it disappears from both combo boxes.
                            ACx_INT.Devicechk(DevCh) = 0
                            TempSt2 = MsgBox(My.Resources.msg016 + Str(DevCh) + My.Resources.msg013, MsgBoxStyle.OkOnly, My.Resources.msg007)
                            DevCh = DevCh + 1
                        End If
                    ElseIf ACx_INT.RD_PRS_number = 0 Then
                        ' A reply value of 0 keeps the device listed as -1.
                        ACx_INT.Devicechk(DevCh) = -1
                        DevCh = DevCh + 1
                    Else : Beep() : Beep()
                        ACx_INT.Devicechk(DevCh) = 0
                        TempSt2 = MsgBox(My.Resources.msg016 + Str(DevCh) + My.Resources.msg014, MsgBoxStyle.OkOnly, My.Resources.msg007)
                        DevCh = DevCh + 1
                    End If

                Else ' ACK 以外
                    ACx_INT.Devicechk(DevCh) = -1
                    DevCh = DevCh + 1
                End If
            End While
            ' The outer loop ends when DevCh reaches 95.
            If DevCh = 95 Then Exit Do
            DevCh = DevCh + 1
        Loop
        ' Demo_setフラグ = True 追加
        If ACx_INT.Demoflg = False Then
            'Devicechk.datをGenerate時にReadOnlyにするように修正
            If File.Exists("Devicechk.dat") Then
                ' Read-only is cleared so that the file can be opened for output.
                NewAttr = DatAttr And Not FileAttribute.ReadOnly
                File.SetAttributes("Devicechk.dat", CType(NewAttr, FileAttributes))
            End If
            buf = FreeFile()
            ' Open数指定が文字列を含んでいるため、IDEでエラー=>64bit設定で回避
            FileOpen(buf, "Devicechk.dat", OpenMode.Output)
            ' -1 is saved as 1, so after a restart devices that are not confirmed load as
            ' confirmed.
            For DevCh = 0 To 94
                If ACx_INT.Devicechk(DevCh) = -1 Then
                    WriteLine(buf, 1)
                Else
                    WriteLine(buf, ACx_INT.Devicechk(DevCh))
                End If
            Next DevCh
            FileClose(buf)
            File.SetAttributes("Devicechk.dat", FileAttributes.ReadOnly)
        End If

        ' One difference from the snapshot is enough to rebuild the lists.
        For DevCh = 0 To 94
            If TempData(DevCh) <> ACx_INT.Devicechk(DevCh) Then
                Devflg = True
                Exit For
            End If
        Next

        ' Both combo boxes are refilled with the Chname of each nonzero device in device order, so
        ' an index in a list matches the order of active devices and not the device number.
        If Devflg Then
            ' ディバイスリストの再表示
            CmbCH.Items.Clear()
            For DevCh = 0 To 94

                If ACx_INT.Devicechk(DevCh) <> 0 Then
                    CmbCH.Items.Add(ACx_INT.Chname(DevCh))
                    ChFlg = True
                End If
            Next
            CmbCH2.Items.Clear()
            For DevCh = 0 To 94

                If ACx_INT.Devicechk(DevCh) <> 0 Then
                    CmbCH2.Items.Add(ACx_INT.Chname(DevCh))
                End If
            Next
            ' The channel panels are shown only when at least one device stayed listed.
            If ChFlg Then
                GroupBox2.Visible = True
                TabControl3.Visible = True
            Else
                GroupBox2.Visible = False
                TabControl3.Visible = False
            End If
        End If

    End Sub
    '------------------------------------------
    '   選択されたデバイスのレンジなどを表示
    '------------------------------------------
    Sub Tanei(ByVal DevNo As Integer)

        ''------------------------------    
        ''  型式別表示の設定（temp)
        ''------------------------------    
        Select Case ACx_INT.SetData(DevNo, 21 - 20 * (0))
            ' The unit labels are chosen from the setting at index 21 (21 - 20 * 0), which is the
            ' input type: values 0 to 16 use msg091, and values from EI3 to 33 use msg092, with
            ' msg095 or msg096 for T089 and T090.
            Case 0 To 16
                Label5.Text = My.Resources.msg091
                Label23.Text = My.Resources.msg091
                Lbl_T001.Text = My.Resources.msg091 'degC()
                Lbl_T002.Text = My.Resources.msg091 'degC()
                Lbl_T003.Text = My.Resources.msg091 'degC()
                Lbl_T004.Text = My.Resources.msg091 'degC()
                Lbl_T005.Text = My.Resources.msg091 'degC()
                Lbl_T006.Text = My.Resources.msg091 'degC()
                Lbl_T007.Text = My.Resources.msg091 'degC()
                Lbl_T008.Text = My.Resources.msg091 'degC()
                Lbl_T009.Text = My.Resources.msg091 'degC()
                Lbl_T010.Text = My.Resources.msg091 'degC()
                Lbl_T011.Text = My.Resources.msg091 'degC()
                Lbl_T013.Text = My.Resources.msg091 'degC()
                Lbl_T014.Text = My.Resources.msg091 'degC()
                Lbl_T022.Text = My.Resources.msg091 'degC()
                Lbl_T023.Text = My.Resources.msg091 'degC()
                Lbl_T026.Text = My.Resources.msg091 'degC()
                Lbl_T031.Text = My.Resources.msg091 'degC()
                Lbl_T035.Text = My.Resources.msg091 'degC()
                Lbl_T036.Text = My.Resources.msg091 'degC()
                Lbl_T049.Text = My.Resources.msg091 'degC()
                Lbl_T052.Text = My.Resources.msg091 'degC()
                Lbl_T055.Text = My.Resources.msg091 'degC()
                Lbl_T058.Text = My.Resources.msg091 'degC()
                Lbl_T061.Text = My.Resources.msg091 'degC()
                Lbl_T072.Text = My.Resources.msg091 'degC()
                Lbl_T079.Text = My.Resources.msg091 'degC()
                Lbl_T081.Text = My.Resources.msg091 'degC()
                Lbl_T082.Text = My.Resources.msg091 'degC()
                Lbl_T083.Text = My.Resources.msg091 'degC()
                Lbl_T089.Text = My.Resources.msg095 'degC()
                Lbl_T090.Text = My.Resources.msg095 'degC()
                Lbl_T094.Text = My.Resources.msg091 'degC()
            Case EI3 To 33
                Label5.Text = My.Resources.msg092
                Label23.Text = My.Resources.msg092
                Lbl_T001.Text = My.Resources.msg092 'degC()
                Lbl_T002.Text = My.Resources.msg092 'degC()
                Lbl_T003.Text = My.Resources.msg092 'degC()
                Lbl_T004.Text = My.Resources.msg092 'degC()
                Lbl_T005.Text = My.Resources.msg092 'degC()
                Lbl_T006.Text = My.Resources.msg092 'degC()
                Lbl_T007.Text = My.Resources.msg092 'degC()
                Lbl_T008.Text = My.Resources.msg092 'degC()
                Lbl_T009.Text = My.Resources.msg092 'degC()
                Lbl_T010.Text = My.Resources.msg092 'degC()
                Lbl_T011.Text = My.Resources.msg092 'degC()
                Lbl_T013.Text = My.Resources.msg092 'degC()
                Lbl_T014.Text = My.Resources.msg092 'degC()
                Lbl_T022.Text = My.Resources.msg092 'degC()
                Lbl_T023.Text = My.Resources.msg092 'degC()
                Lbl_T026.Text = My.Resources.msg092 'degC()
                Lbl_T031.Text = My.Resources.msg092 'degC()
                Lbl_T035.Text = My.Resources.msg092 'degC()
                Lbl_T036.Text = My.Resources.msg092 'degC()
                Lbl_T049.Text = My.Resources.msg092 'degC()
                Lbl_T052.Text = My.Resources.msg092 'degC()
                Lbl_T055.Text = My.Resources.msg092 'degC()
                Lbl_T058.Text = My.Resources.msg092 'degC()
                Lbl_T061.Text = My.Resources.msg092 'degC()
                Lbl_T072.Text = My.Resources.msg092 'degC()
                Lbl_T079.Text = My.Resources.msg092 'degC()
                Lbl_T081.Text = My.Resources.msg092 'degC()
                Lbl_T082.Text = My.Resources.msg092 'degC()
                Lbl_T083.Text = My.Resources.msg092 'degC()
                Lbl_T089.Text = My.Resources.msg096 'degC()
                Lbl_T090.Text = My.Resources.msg096 'degC()
                Lbl_T094.Text = My.Resources.msg092 'degC()
            Case Else
                ' For any other type the labels take the device's ChTemp string.
                Label5.Text = ACx_INT.ChTemp(DevNo)
                Label23.Text = ACx_INT.ChTemp(DevNo)
                Lbl_T001.Text = ACx_INT.ChTemp(DevNo)
                Lbl_T002.Text = ACx_INT.ChTemp(DevNo)
                Lbl_T003.Text = ACx_INT.ChTemp(DevNo)
                Lbl_T004.Text = ACx_INT.ChTemp(DevNo)
                Lbl_T005.Text = ACx_INT.ChTemp(DevNo)
                Lbl_T006.Text = ACx_INT.ChTemp(DevNo)
                Lbl_T007.Text = ACx_INT.ChTemp(DevNo)
                Lbl_T008.Text = ACx_INT.ChTemp(DevNo)
                Lbl_T009.Text = ACx_INT.ChTemp(DevNo)
                Lbl_T010.Text = ACx_INT.ChTemp(DevNo)
                Lbl_T011.Text = ACx_INT.ChTemp(DevNo)
                Lbl_T013.Text = ACx_INT.ChTemp(DevNo)
                ' T014 shows a percent sign for these types, not the unit.
                Lbl_T014.Text = "%"
                Lbl_T022.Text = ACx_INT.ChTemp(DevNo)
                Lbl_T023.Text = ACx_INT.ChTemp(DevNo)
                Lbl_T026.Text = ACx_INT.ChTemp(DevNo)
                Lbl_T031.Text = ACx_INT.ChTemp(DevNo)
                Lbl_T035.Text = ACx_INT.ChTemp(DevNo)
                Lbl_T036.Text = ACx_INT.ChTemp(DevNo)
                Lbl_T049.Text = ACx_INT.ChTemp(DevNo)
                Lbl_T052.Text = ACx_INT.ChTemp(DevNo)
                Lbl_T055.Text = ACx_INT.ChTemp(DevNo)
                Lbl_T058.Text = ACx_INT.ChTemp(DevNo)
                Lbl_T061.Text = ACx_INT.ChTemp(DevNo)
                Lbl_T072.Text = ACx_INT.ChTemp(DevNo)
                Lbl_T079.Text = ACx_INT.ChTemp(DevNo)
                Lbl_T081.Text = ACx_INT.ChTemp(DevNo)
                Lbl_T082.Text = ACx_INT.ChTemp(DevNo)
                Lbl_T083.Text = ACx_INT.ChTemp(DevNo)
                ' T085 and T086 set here are always overwritten by the Select on index 84 further
                ' down.
                Lbl_T085.Text = ACx_INT.ChTemp(DevNo)
                Lbl_T086.Text = ACx_INT.ChTemp(DevNo)
                Lbl_T089.Text = My.Resources.msg086 'degC()
                Lbl_T090.Text = My.Resources.msg086 'degC()
                Lbl_T094.Text = ACx_INT.ChTemp(DevNo)
        End Select

        ' The labels below are set the same way for every input type.
        Lbl_T015.Text = My.Resources.msg093 'degC | %/ s
        Lbl_T016.Text = My.Resources.msg274 ' op  用途①にて変更
        Lbl_T017.Text = My.Resources.msg274 ' op
        Lbl_T025.Text = My.Resources.msg274 ' op
        Lbl_T027.Text = My.Resources.msg274 ' op
        Lbl_T028.Text = My.Resources.msg274 ' op
        Lbl_T050.Text = My.Resources.msg274 ' op
        Lbl_T053.Text = My.Resources.msg274 ' op
        Lbl_T056.Text = My.Resources.msg274 ' op
        Lbl_T059.Text = My.Resources.msg274 ' op
        Lbl_T062.Text = My.Resources.msg274 ' op
        Lbl_T028.Text = My.Resources.msg274 ' op
        Lbl_T106.Text = My.Resources.msg274 ' op
        Lbl_T107.Text = My.Resources.msg274 ' op
        Lbl_T020.Text = My.Resources.msg094 ' %

        '   Total & Delta & RTD1
        'Pt1000設定条件調整
        If ACx_INT.SetData(DevNo, 65) = 0 Then
            ' The Pt1000 setting at index 65 selects between msg273 and msg274 for T066 and T067.
            Lbl_T066.Text = My.Resources.msg273
            Lbl_T067.Text = My.Resources.msg273
        Else
            Lbl_T066.Text = My.Resources.msg274
            Lbl_T067.Text = My.Resources.msg274
        End If
        Lbl_T071.Text = My.Resources.msg273
        Lbl_T095.Text = My.Resources.msg273

        '   Remote / Local

        If ACx_INT.SetData(DevNo, 77) = 0 Then
            ' The setting at index 77 selects between msg279 and msg280 for the two remote/local
            ' labels.
            Lbl_T074.Text = My.Resources.msg279
            Lbl_T075.Text = My.Resources.msg279
        Else
            Lbl_T074.Text = My.Resources.msg280
            Lbl_T075.Text = My.Resources.msg280
        End If

        ' The setting at index 84 decides the final text of T085 and T086: for 0 or 1 they follow
        ' the input type in the same way as the main labels, and for any other value they show a
        ' percent sign.
        Select Case ACx_INT.SetData(DevNo, 84)
            Case 0, 1
                Select Case ACx_INT.SetData(DevNo, 21 - 20 * (0))
                    Case 0 To 16
                        Lbl_T085.Text = My.Resources.msg091
                        Lbl_T086.Text = My.Resources.msg091
                    Case EI3 To 33
                        Lbl_T085.Text = My.Resources.msg092
                        Lbl_T086.Text = My.Resources.msg092
                    Case Else
                        Lbl_T085.Text = ACx_INT.ChTemp(DevNo)
                        Lbl_T086.Text = ACx_INT.ChTemp(DevNo)
                End Select
            Case Else
                Lbl_T085.Text = "%"
                Lbl_T086.Text = "%"
        End Select
    End Sub

End Class
