' Handles the main window's events: it turns each unit's polled status words into flags and screen
' changes, lets buttons and scroll bars change one setting of the selected unit, and runs the
' timed trace and logging. Settings live in SetData by unit and item number, and each change first
' copies the old value into SetData2. In demo mode a change only redraws both windows; otherwise
' it sets SetDevNo, SetNo and CommState = 5, and nothing is redrawn here. SelCh picks the unit of
' the main view, SelCh2 a second unit on this window and SelCh3 the unit of SubDisp_Set, so one
' status change can redraw both windows. TabPageManager hides and shows tab pages by rebuilding a
' tab control's page list.
Partial Public Class MainDisp
    Inherits System.Windows.Forms.Form

#Region "通信状態"
    ''' <summary>
    ''' Acts mostly on edges. Each flag kept per unit (ATflg, OnOffFlg, Programflg) holds the last
    ''' seen bit, so the work runs once when a bit changes and not on every poll.
    ''' </summary>
    Public Sub statecomchk(ByVal DevNo As Integer)
        Dim Chk As Integer = 1
        Dim ReturnVal As Integer = 0
        ' With bit 0x8000 of MonSTATUS1 set and no settings read in progress, CommState becomes 3
        ' for this unit. History entry 36 is written only while ErrSW(DevNo, 20) is 0, and nothing
        ' here sets it back, so repeated polls log it once.
        If (MonSTATUS1(DevNo) And &H8000S) = &H8000S Then
            If SetReadFlg = False Then
                CommState = 3
                SetDevNo = DevNo
                If ErrSW(DevNo, 20) = 0 Then
                    HistoryWrite(DevNo, 36)
                    ErrSW(DevNo, 20) = 1
                End If
            End If
            ' Set whenever the bit is on, even while SetReadFlg blocks the steps above.
            datachangeflg = True
        End If

        ' Bit 0x2000 tracks ATflg. Only the falling edge does work: CommState 6, plus clearing
        ' item EVT5 if it was 1.
        If (MonSTATUS1(DevNo) And &H2000) = &H2000 Then
            If ATflg(DevNo) = False Then
                ATflg(DevNo) = True
            End If
        Else
            If ATflg(DevNo) = True Then
                ATflg(DevNo) = False
                CommState = 6
                If SetData(DevNo, EVT5) = 1 Then
                    SetData(DevNo, EVT5) = 0
                End If
                datachangeflg = True
            End If
        End If

        ' Only for the unit shown as SelCh2, and only while bit 0x1000 of MonSTATUS2 is set; then
        ' bit 0x2000 gives the new state. With 0x1000 clear, Programflg and the labels stay as
        ' they are.
        If SelCh2 = DevNo Then
            If (MonSTATUS2(DevNo) And &H1000) = &H1000 Then
                If (MonSTATUS2(DevNo) And &H2000) = &H2000 Then
                    If Programflg = False Then
                        Programflg = True
                        SetData(DevNo, 99) = 1
                        Lbl_099.Text = MakeTextdata(SelCh, 99)
                        Lbl_Set012.Visible = True
                        Lbl_012.Visible = True
                        GrbAT.Visible = True
                    End If
                Else
                    If Programflg = True Then
                        Programflg = False
                        SetData(DevNo, 99) = 0
                        Lbl_099.Text = MakeTextdata(SelCh, 99)
                        Lbl_Set012.Visible = False
                        Lbl_012.Visible = False
                        SubDisp_Set.Lbl_Set012.Visible = False
                        SubDisp_Set.Lbl_012.Visible = False

                    End If
                End If
            End If
        End If
        ' The same program-state check for the unit of the settings window, kept in Programflg2
        ' and drawn on SubDisp_Set.
        If SelCh3 = DevNo Then
            If (MonSTATUS2(DevNo) And &H1000) = &H1000 Then
                If (MonSTATUS2(DevNo) And &H2000) = &H2000 Then
                    If Programflg2 = False Then
                        Programflg2 = True
                        SetData(DevNo, 99) = 1
                        SubDisp_Set.Lbl_099.Text = MakeTextdata(SelCh3, 99)
                        SubDisp_Set.Lbl_Set012.Visible = True
                        SubDisp_Set.Lbl_012.Visible = True
                        SubDisp_Set.GrbAT.Visible = True
                    End If


                Else
                    If Programflg2 = True Then
                        Programflg2 = False
                        SetData(DevNo, 99) = 0
                        SubDisp_Set.Lbl_099.Text = MakeTextdata(SelCh3, 99)
                        SubDisp_Set.Lbl_Set012.Visible = False
                        SubDisp_Set.Lbl_012.Visible = False

                    End If

                End If
            End If
        End If
        ' Bit 0x4000 of MonSTATUS1 tracks OnOffFlg. On the falling edge Power_flg is cleared, and
        ' if the unit is on either window its settings are read again.
        If (MonSTATUS1(DevNo) And &H4000) = &H4000 Then 'and 0x4000
            If OnOffFlg(DevNo) = False Then
                OnOffFlg(DevNo) = True
            End If
        Else
            If OnOffFlg(DevNo) = True Then
                OnOffFlg(DevNo) = False
                Power_flg(DevNo) = False
                ' The three branches are the same; only the first matching selection runs, so a
                ' unit shown twice is read once. Both forms are disabled during Setdata_read so no
                ' click can change settings mid-read, then all views are recomputed.
                If DevNo = SelCh Then
                    ReadDisp.Show()
                    ReadDisp.Refresh()
                    Me.Enabled = False
                    SubDisp_Set.Enabled = False
                    Setdata_read(DevNo, Chk, ReturnVal)
                    Me.Enabled = True
                    SubDisp_Set.Enabled = True
                    ReadDisp.Close()
                    Tanei(SelCh)
                    Tanei2(SelCh2)
                    Display1()
                    SubDisp_Set.Tanei(SelCh3)
                    SubDisp_Set.Display1()
                ElseIf DevNo = SelCh2 Then
                    ReadDisp.Show()
                    ReadDisp.Refresh()
                    Me.Enabled = False
                    SubDisp_Set.Enabled = False
                    Setdata_read(DevNo, Chk, ReturnVal)
                    Me.Enabled = True
                    SubDisp_Set.Enabled = True
                    ReadDisp.Close()
                    Tanei(SelCh)
                    Tanei2(SelCh2)
                    Display1()
                    SubDisp_Set.Tanei(SelCh3)
                    SubDisp_Set.Display1()
                ElseIf DevNo = SelCh3 Then
                    ReadDisp.Show()
                    ReadDisp.Refresh()
                    Me.Enabled = False
                    SubDisp_Set.Enabled = False
                    Setdata_read(DevNo, Chk, ReturnVal)
                    Me.Enabled = True
                    SubDisp_Set.Enabled = True
                    ReadDisp.Close()
                    Tanei(SelCh)
                    Tanei2(SelCh2)
                    Display1()
                    SubDisp_Set.Tanei(SelCh3)
                    SubDisp_Set.Display1()
                End If
            ElseIf Power_flg(DevNo) = True And Dummy_flg(DevNo) = False Then
                Power_flg(DevNo) = False
            End If
        End If
        ' Item 76 of SelCh2, the value BtnPROG toggles, picks which label set this window shows.
        ' This and the auto/manual refresh run on every call.
        If SetData(SelCh2, 76) = 1 Then
            Display2LabelSet()
        Else
            Display1LabelSet()
        End If
        AUTO_MANUALDisplay()
        SubDisp_Set.AUTO_MANUALDisplay()
    End Sub
#End Region
#Region "自動/手動表示"
    ''' <summary>
    ''' Bit 0x800 of MonSTATUS2 of SelCh decides auto/manual and overwrites item 100 each time, so a
    ''' BtnAUTO change is replaced by the unit's reported state on the next call.
    ''' </summary>
    Public Sub AUTO_MANUALDisplay()
        If (MonSTATUS2(SelCh) And &H800) = &H800 Then
            SetData(SelCh, 100) = 1
            Lbl_Set101.Visible = True
            Lbl_101.Visible = True
            Lbl_T101.Visible = True
            BtnAUTO.BackColor = Color.Coral
            MVScrollBar1.Visible = True
            ' Each bar is placed at ten times the shown value of item 101: text "12.5" gives 12.5
            ' * 10 = 125, Str gives " 125", and Trim and CInt give 125.
            MVScrollBar1.Value = CInt(Trim(Str(MakeTextdata(SelCh, 101) * 10)))
            MVScrollBar2.Visible = True
            MVScrollBar2.Value = CInt(Trim(Str(MakeTextdata(SelCh, 101) * 10)))
            MVScrollBar3.Visible = True
            MVScrollBar3.Value = CInt(Trim(Str(MakeTextdata(SelCh, 101) * 10)))
        Else
            SetData(SelCh, 100) = 0
            Lbl_Set101.Visible = False
            Lbl_101.Visible = False
            Lbl_T101.Visible = False
            BtnAUTO.BackColor = Color.Transparent
            MVScrollBar1.Visible = False
            MVScrollBar2.Visible = False
            MVScrollBar3.Visible = False
        End If
        Lbl_100.Text = MakeTextdata(SelCh, 100)
        Lbl_101.Text = MakeTextdata(SelCh, 101)
    End Sub
#End Region

#Region "パラメータ設定"
    ''' <summary>
    ''' Needs at least one of units 0 to 94 with Devicechk not 0; if none, a message is shown and no
    ''' window opens.
    ''' </summary>
    Private Sub ParametersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ParametersToolStripMenuItem.Click
        Dim endchk As Boolean
        For i As Integer = 0 To 94
            If Devicechk(i) <> 0 Then
                endchk = True
                Exit For
            End If
        Next
        If endchk = False Then
            MsgBox(My.Resources.msg040, MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' With no ACxPass set, the settings window is filled by CHParaSet and opens at once;
        ' otherwise the password window opens instead.
        If ACxPass = "" Then
            SubDisp_Set.CHParaSet()
            SubDisp_Set.Show()
        Else
            SubDisp_Pass.Show()
        End If
    End Sub
#End Region

#Region "パスワード変更"
    Private Sub PasswordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasswordToolStripMenuItem.Click
        SubDisp_PassChg.Show()
    End Sub
#End Region
#Region "バージョン情報"
    Private Sub VersionInformationVToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VersionInformationVToolStripMenuItem.Click
        SubDisp_About.Show()
    End Sub
#End Region
#Region "タブメッセージ"

    ''' <summary>
    ''' Finds the tab under the cursor and picks its message; tabs past index 5 leave Tabmsg
    ''' unchanged.
    ''' </summary>
    Private Sub TabControl3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabControl3.MouseMove
        Dim i As Integer = 0
        For i = 0 To TabControl3.TabCount - 1
            If TabControl3.GetTabRect(i).Contains(e.X, e.Y) = True Then

                Select Case i

                    Case 0
                        Tabmsg = My.Resources.Tabmsg001

                    Case 1
                        Tabmsg = My.Resources.Tabmsg002

                    Case 2
                        Tabmsg = My.Resources.Tabmsg003

                    Case 3
                        Tabmsg = My.Resources.Tabmsg004

                    Case 4
                        Tabmsg = My.Resources.Tabmsg005

                    Case 5
                        Tabmsg = My.Resources.Tabmsg006

                End Select
            End If
            ' Tabmsg2 holds the message last given to the tooltip, so SetToolTip is called only
            ' when it changes and not on every mouse move.
            If Tabmsg <> Tabmsg2 Then
                ToolTip1.SetToolTip(TabControl3, Tabmsg)
                Tabmsg2 = Tabmsg
            End If
        Next
    End Sub
#End Region
#Region "表示単位設定"
    Private Sub UserUnitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserUnitToolStripMenuItem.Click
        SubDisp_Temperature.Show()
    End Sub
#End Region

#Region "AT"
    ''' <summary>
    ''' The toggle used by all five buttons: the old value goes to SetData2, then 0 becomes 1 and
    ''' any other value becomes 0. This one acts on item EVT5.
    ''' </summary>
    Private Sub BtnAT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAT.Click
        SetNo = EVT5
        SetData2(SelCh, SetNo) = SetData(SelCh, SetNo)
        If SetData(SelCh, SetNo) = 0 Then
            SetData(SelCh, SetNo) = 1
        Else
            SetData(SelCh, SetNo) = 0
        End If
        SetDevNo = SelCh
        If Demoflg = True Then
            Display1()
            SubDisp_Set.Display1()
        Else
            CommState = 5
        End If
    End Sub
#End Region

#Region "RUN/STB"
    ''' <summary>
    ''' Item 99, which statecomchk also sets from the unit's program state.
    ''' </summary>
    Private Sub BtnRUN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRUN.Click
        SetNo = 99
        SetData2(SelCh, SetNo) = SetData(SelCh, SetNo)
        If SetData(SelCh, SetNo) = 0 Then
            SetData(SelCh, SetNo) = 1
        Else
            SetData(SelCh, SetNo) = 0
        End If
        SetDevNo = SelCh
        If Demoflg = True Then
            Display1()
            SubDisp_Set.Display1()
        Else
            CommState = 5
        End If
    End Sub
#End Region

#Region "PROG"
    ''' <summary>
    ''' Item 76, which decides the label set in statecomchk.
    ''' </summary>
    Private Sub BtnPROG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPROG.Click
        SetNo = 76
        SetData2(SelCh, SetNo) = SetData(SelCh, SetNo)
        If SetData(SelCh, SetNo) = 0 Then
            SetData(SelCh, SetNo) = 1
        Else
            SetData(SelCh, SetNo) = 0
        End If
        SetDevNo = SelCh
        If Demoflg = True Then
            Display1()
            SubDisp_Set.Display1()
        Else
            CommState = 5
        End If
    End Sub
#End Region

#Region "AUTO/MANUAL"
    ''' <summary>
    ''' Item 100, which AUTO_MANUALDisplay overwrites from the status bit.
    ''' </summary>
    Private Sub BtnAUTO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAUTO.Click
        SetNo = 100
        SetData2(SelCh, SetNo) = SetData(SelCh, SetNo)
        If SetData(SelCh, SetNo) = 0 Then
            SetData(SelCh, SetNo) = 1
        Else
            SetData(SelCh, SetNo) = 0
        End If
        SetDevNo = SelCh
        If Demoflg = True Then
            Display1()
            SubDisp_Set.Display1()
        Else
            CommState = 5
        End If
    End Sub
#End Region

#Region "REM/LOC"
    ''' <summary>
    ''' Item 80.
    ''' </summary>
    Private Sub BtnREM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnREM.Click
        SetNo = 80
        SetData2(SelCh, SetNo) = SetData(SelCh, SetNo)
        If SetData(SelCh, SetNo) = 0 Then
            SetData(SelCh, SetNo) = 1
        Else
            SetData(SelCh, SetNo) = 0
        End If
        SetDevNo = SelCh
        If Demoflg = True Then
            Display1()
            SubDisp_Set.Display1()
        Else
            CommState = 5
        End If
    End Sub
#End Region

#Region "MVScrollScroll(10.0単位)"
    ''' <summary>
    ''' MVScrollFlg is shared by all three bars: a handled event sets it, and the next Scroll event
    ''' from any bar only clears it. So only every other event changes item 101.
    ''' </summary>
    Private Sub MVScrollBar_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles MVScrollBar1.Scroll
        If MVScrollFlg = False Then
            SetNo = 101
            SetData2(SelCh, SetNo) = SetData(SelCh, SetNo)

            ' A new position above the raw item value lowers it by 1; otherwise it rises by 1.
            ' With 250 stored and NewValue 251 the result is 249.
            If e.NewValue > SetData(SelCh, SetNo) Then
                SetData(SelCh, SetNo) = CShort(SetData(SelCh, SetNo)) - 1
            Else
                SetData(SelCh, SetNo) = CShort(SetData(SelCh, SetNo)) + 1
            End If
            SetDevNo = SelCh
            If Demoflg = True Then
                Display1()
                SubDisp_Set.Display1()
            Else
                CommState = 5
            End If
            MVScrollFlg = True
        Else
            MVScrollFlg = False
            Exit Sub
        End If
    End Sub
#End Region

#Region "MVScrollScroll(1.0単位)"
    ''' <summary>
    ''' Same as MVScrollBar_Scroll, but a step changes the raw value by 10: 250 with NewValue 251
    ''' gives 240.
    ''' </summary>
    Private Sub MVScrollBar2_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles MVScrollBar2.Scroll
        If MVScrollFlg = False Then
            SetNo = 101
            SetData2(SelCh, SetNo) = SetData(SelCh, SetNo)
            If e.NewValue > SetData(SelCh, SetNo) Then   '10下げ
                SetData(SelCh, SetNo) = CShort(SetData(SelCh, SetNo)) - 10
            Else            '10上げ
                SetData(SelCh, SetNo) = CShort(SetData(SelCh, SetNo)) + 10
            End If
            SetDevNo = SelCh
            If Demoflg = True Then
                Display1()
                SubDisp_Set.Display1()
            Else
                CommState = 5
            End If
            MVScrollFlg = True
        Else
            MVScrollFlg = False
            Exit Sub
        End If
    End Sub
#End Region

#Region "MVScrollScroll(0.1単位)"
    ''' <summary>
    ''' Same again with a step of 100: 250 with NewValue 251 gives 150.
    ''' </summary>
    Private Sub MVScrollBar3_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles MVScrollBar3.Scroll
        If MVScrollFlg = False Then
            SetNo = 101
            SetData2(SelCh, SetNo) = SetData(SelCh, SetNo)
            If e.NewValue > SetData(SelCh, SetNo) Then   '100下げ
                SetData(SelCh, SetNo) = CShort(SetData(SelCh, SetNo)) - 100
            Else            '100上げ
                SetData(SelCh, SetNo) = CShort(SetData(SelCh, SetNo)) + 100
            End If
            SetDevNo = SelCh
            If Demoflg = True Then
                Display1()
                SubDisp_Set.Display1()
            Else
                CommState = 5
            End If
            MVScrollFlg = True
        Else
            MVScrollFlg = False
            Exit Sub
        End If
    End Sub
#End Region
#Region "データグラフタイマー処理"
    ''' <summary>
    ''' Time is counted in seconds since midnight, from 0 to 86399; 13:05:07 gives 46800 + 300 + 7 =
    ''' 47107. addtim holds the next due second.
    ''' </summary>
    Private Sub TimerChart_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerChart.Tick
        Dim now_t As Date = Date.Now
        nowtim_H = now_t.Hour
        nowtim_H = nowtim_H * 3600
        nowtim_M = now_t.Minute
        nowtim_M = nowtim_M * 60
        nowtim_S = now_t.Second
        nowtime = nowtim_H + nowtim_M + nowtim_S
        ' Due exactly now: timeflg1 keeps a second tick in the same second from running the work
        ' twice.
        If addtim = nowtime Then
            If timeflg1 = True Then
                Exit Sub
            End If
            ' The next due time wraps past midnight, and timeflg2 records the wrap. Example:
            ' nowtime 86390 with Nextadd 30 gives 86420, stored as 20.
            addtim = nowtime + Nextadd
            If addtim > 86399 Then
                addtim = addtim - 86400
                timeflg2 = True
            Else
                timeflg2 = False
            End If
            timeflg1 = True
        ElseIf addtim < nowtime Then
            If timeflg2 = False Then
                addtim = nowtime + Nextadd
                If addtim > 86399 Then
                    addtim = addtim - 86400
                    timeflg2 = True
                End If
                timeflg1 = True
            Else
                timeflg1 = False
                Exit Sub
            End If
        Else
            ' Not yet due; clearing timeflg1 lets the next exact match run.
            ' A due time ahead of nowtime lies in the current day.
            timeflg1 = False
            timeflg2 = False
            Exit Sub
        End If
        ' Trace runs before Logging. Each traced run moves Xcount by 45, 3 or 1 for Chart_Xmode 0,
        ' 1 or any other value, and Dotcount counts the traced points.
        If TraceStartflg = True Then
            Trace()
        End If
        If LogStartflg = True Then
            Logging()
        End If
        If TraceStartflg = True Then
            If Chart_Xmode = 0 Then
                Xcount += 45
            ElseIf Chart_Xmode = 1 Then
                Xcount += 3
            Else
                Xcount += 1
            End If
            Dotcount += 1
        End If

        ' Set only on ticks that reach the scheduled work, not on every tick.
        ACxCom.EventsCheck = True

    End Sub
#End Region

#Region "ヘルプ"
    ''' <summary>
    ''' The help file is shown with no parent control. Flg_Language -1 selects the first of the two
    ''' file names.
    ''' </summary>
    Private Sub HelpPToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpPToolStripMenuItem.Click
        Dim hlpevent As New Control()
        hlpevent = Nothing
        If Flg_Language = -1 Then
            HelpPath = My.Application.Info.DirectoryPath & "\VELDEVEX-AC001MJ.chm"
        Else
            HelpPath = My.Application.Info.DirectoryPath & "\VELDEVEX-AC001M.chm"
        End If
        System.Windows.Forms.Help.ShowHelp(hlpevent, HelpPath)
    End Sub
#End Region


    ''' <summary>
    ''' Keeps every page the tab control had when built, in order, with a wanted visibility, so a
    ''' hidden page can come back at its old place.
    ''' </summary>
    Public Class TabPageManager


        Private _tabPageInfos As TabPageInfo() = Nothing
        Private _tabControl As TabControl = Nothing


        ''' <summary>
        ''' Every page starts as visible. A control with no pages gives an empty array, since the
        ''' upper bound is Count - 1.
        ''' </summary>
        Public Sub New(ByVal crl As TabControl)
            Me._tabControl = crl

            Me._tabPageInfos = New TabPageInfo(Me._tabControl.TabPages.Count - 1) {}
            Dim i As Integer
            For i = 0 To Me._tabControl.TabPages.Count - 1
                Me._tabPageInfos(i) = New TabPageInfo(Me._tabControl.TabPages(i), True)
            Next i
        End Sub

        ''' <summary>
        ''' index is a position in the list kept at construction, not in the current TabPages.
        ''' Asking for the state a page already has returns without touching the control.
        ''' </summary>
        Public Sub ChangeTabPageVisible(ByVal index As Integer, ByVal v As Boolean)
            If Me._tabPageInfos(index).Visible = v Then
                Return
            End If

            Me._tabPageInfos(index).Visible = v

            ' The pages are cleared and the visible ones added back in their kept order, with
            ' layout suspended so the control is not laid out again for each page.
            Me._tabControl.SuspendLayout()
            Me._tabControl.TabPages.Clear()
            Dim i As Integer
            For i = 0 To Me._tabPageInfos.Length - 1

                If Me._tabPageInfos(i).Visible Then
                    Me._tabControl.TabPages.Add(Me._tabPageInfos(i).TabPage)
                End If
            Next i
            Me._tabControl.ResumeLayout()
        End Sub

        ''' <summary>
        ''' One kept page and whether it should be shown.
        ''' </summary>
        Private Class TabPageInfo
            Public TabPage As TabPage
            Public Visible As Boolean


            Public Sub New(ByVal page As TabPage, ByVal v As Boolean)
                Me.TabPage = page
                Me.Visible = v
            End Sub
        End Class
    End Class
    ''' <summary>Waits about two seconds while the program keeps handling its events.</summary>
    Public Sub WaitTime_2s()
        ' Polls every 10 ms and calls DoEvents, so painting and other handlers, timer ticks among
        ' them, can run during the wait.
        Dim Till As Date = Now.AddSeconds(2)
        Do While Now < Till
            Application.DoEvents()
            System.Threading.Thread.Sleep(10)
        Loop
    End Sub

#Region "メニュー"
    ''' <summary>File > Print: the main window, through PrintForm1, as the history window prints itself.</summary>
    Private Sub PrintPToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPToolStripMenuItem.Click
        ' A new PrinterSettings is made each time, so the dialog does not open with the last
        ' choice.
        PrintDialog1.PrinterSettings = New System.Drawing.Printing.PrinterSettings
        If PrintDialog1.ShowDialog() = DialogResult.OK Then
            PrintForm1.PrinterSettings.PrinterName = PrintDialog1.PrinterSettings.PrinterName
            ' Events are processed for two seconds before the window's client area is printed, so
            ' the window can repaint where the dialog was.
            WaitTime_2s()
            PrintForm1.PrinterSettings.DefaultPageSettings.Landscape = True
            PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
        End If
    End Sub

    ''' <summary>
    ''' Closing raises MainDisp_FormClosing, which does the shutdown.
    ''' </summary>
    Private Sub EndEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EndEToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>Closing the main window ends the program: the timers stop and the port closes.</summary>
    Private Sub MainDisp_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Both timers stop before Monitor_end_err, so neither tick handler starts during the
        ' shutdown.
        Timer1.Enabled = False
        TimerChart.Enabled = False
        Monitor_end_err()
    End Sub

    ''' <summary>
    ''' One handler for six menu items; Case Else is reached only by MailsendingToolStripMenuItem,
    ''' the one item the cases do not name.
    ''' </summary>
    Private Sub SubWindow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommunicationToolStripMenuItem.Click, ConnectedToolStripMenuItem.Click, EVTColorAToolStripMenuItem.Click, AlarmHistoryToolStripMenuItem.Click, MailaddressToolStripMenuItem.Click, MailsendingToolStripMenuItem.Click
        Select Case True
            Case sender Is CommunicationToolStripMenuItem
                SubDisp_Com.Show()
            Case sender Is ConnectedToolStripMenuItem
                SubDisp_Device.Show()
            Case sender Is EVTColorAToolStripMenuItem
                SubDisp_EVTColor.Show()
            Case sender Is AlarmHistoryToolStripMenuItem
                SubDisp_History.Show()
            Case sender Is MailaddressToolStripMenuItem
                SubDisp_MailUser.Show()
            Case Else
                SubDisp_MailSelect.Show()
        End Select
    End Sub

    ''' <summary>
    ''' Settings > Channel name: renames the unit chosen in CmbCH, writes ACName.dat in the order
    ''' Main reads it and renames it in the lists that show it.
    ''' </summary>
    Private Sub ChannelNameCToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChannelNameCToolStripMenuItem.Click
        ' The prompt is the menu text with its "&" removed. Empty input, which a cancelled
        ' InputBox also gives, or the same name ends the change.
        Dim OldName As String = Chname(SelCh)
        Dim NewName As String = Trim(InputBox(Replace(ChannelNameCToolStripMenuItem.Text, "&", ""), Me.Text, OldName))
        If NewName = "" Or NewName = OldName Then Exit Sub
        Chname(SelCh) = NewName
        ' In demo mode the name changes only in memory. Otherwise all 95 names, units 0 to 94, are
        ' written again, one WriteLine each.
        If Demoflg = False Then
            Dim FileID As Integer = FreeFile()
            FileOpen(FileID, NameOpenFile, OpenMode.Output)
            For i As Integer = 0 To 94
                WriteLine(FileID, Chname(i))
            Next
            FileClose(FileID)
        End If
        ' In each list only the first entry equal to the old name is replaced, so if two units
        ' share a name only one entry changes.
        For Each List As ComboBox In New ComboBox() {CmbCH, CmbCH2, SubDisp_Set.CmbCH}
            Dim Index As Integer = List.Items.IndexOf(OldName)
            If Index >= 0 Then List.Items(Index) = NewName
        Next
        datachangeflg = True
    End Sub
#End Region

#Region "CH選択"
    ''' <summary>
    ''' Maps a name of a unit list to its unit (the last match wins; no match keeps DevNo). A
    ''' unit whose settings were not read in full yet is read now; then the views redraw.
    ''' </summary>
    Public Function ChosenUnit(ByVal Name As String, ByVal DevNo As Integer) As Integer
        ' If units 3 and 7 both have the name, 7 is returned.
        For i As Integer = 0 To 94
            If Name = Chname(i) Then DevNo = i
        Next
        ' A read happens only outside demo mode, for a unit with SetDataRead 0 and Devicechk not
        ' 0. Both forms are disabled while it runs.
        If Demoflg = False And SetDataRead(DevNo) = 0 And Devicechk(DevNo) <> 0 Then
            ReadDisp.Show()
            ReadDisp.Refresh()
            Me.Enabled = False
            SubDisp_Set.Enabled = False
            Setdata_read(DevNo, 1, 0)
            Me.Enabled = True
            SubDisp_Set.Enabled = True
            ReadDisp.Close()
        End If
        datachangeflg = True
        Return DevNo
    End Function

    Private Sub CmbCH_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbCH.SelectedIndexChanged
        ' The current SelCh is passed in, so a text matching no unit keeps the selection.
        SelCh = ChosenUnit(CmbCH.Text, SelCh)
    End Sub

    Private Sub CmbCH2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbCH2.SelectedIndexChanged
        ' Same for the second unit of this window, SelCh2.
        SelCh2 = ChosenUnit(CmbCH2.Text, SelCh2)
    End Sub
#End Region

End Class
