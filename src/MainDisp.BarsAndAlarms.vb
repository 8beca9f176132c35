' Refreshes the monitor bar graphs of one tab, and turns the alarm status bits of each channel
' into history entries and mail. MainDispSet2 reads each channel's limits and current value
' through ACx_INT and scales that channel's bar to its range. MailHistory compares the bits in
' MonSTATUS1 and MonSTATUS2 with the latched flags in ErrSW, so each alarm onset and each recovery
' is handled once. It calls HistoryWrite for every change and gathers mail text, which Mailpr
' sends as one message at the end. HistoryWrite stores the event in AlarmHistory at ALMCnt,
' redraws the history grid newest first and rewrites the history file.
Imports DALNELOR.ACx_INT

Partial Public Class MainDisp
    Inherits System.Windows.Forms.Form

    '確認2004/10/26-----------


    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    '　表示更新（タブ用）
    'tabNo=1~5
    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■

    Private Sub MainDispSet2()

        Dim i As Short
        Dim ch As Integer

        ' These are Double so the scaling keeps fractional ratios, but CInt on the texts below
        ' still rounds the inputs to whole numbers.
        Dim mmm, SetData, CrtData, Ratio, PVHi, PVLo, SetPoint, Setloc As Double

        ' Covers the 20 channels of tab tabNo2 and draws them into bar slots 0 to 19 through ch =
        ' i Mod 20; for tabNo2 = 2 this is i = 40 to 59.
        For i = (20 * tabNo2) + 0 To 19 + (20 * tabNo2)

            ' Any failing statement is skipped and the refresh
            ' carries on with the next statement.
            On Error GoTo ERR_1

            ch = i Mod 20

            With DataGridView1
                If tabNo2 = Fix(i / 20) Then

                    ' Devicechk values 1 and 2 both show the bar, and -1 and 0 hide it below; any
                    ' other value leaves the slot as it was.
                    If ACx_INT.Devicechk(i) = 1 Or ACx_INT.Devicechk(i) = 2 Then   'add 2013.5.28

                        '初回時制御パターンのMAX/MINをセット
                        If ACx_INT.tabNo2Flg(i) = True Then

                            '制御パターン
                            BarGraphArray(ch).GroupBox1.Text = Format((20 * tabNo2) + ch, "00")
                            ' Clearing the flag means the group box title is set only on the first
                            ' refresh, until tabNo2Flg(i) is True again; Format gives two digits,
                            ' for example 05 or 45.
                            ACx_INT.tabNo2Flg(i) = False

                        End If

                        ' Items 22 and 23 of MakeTextdata fill the range labels, and the scaling
                        ' below reads the range back from these labels rather than from the
                        ' source.
                        BarGraphArray(ch).LMax.Text = ACx_INT.MakeTextdata(i, 22)
                        BarGraphArray(ch).LMin.Text = ACx_INT.MakeTextdata(i, 23)
                        BarGraphArray(ch).Visible = True

                        ' The current value and the scaled bar are drawn only when neither bit 512
                        ' nor bit 1024 is set; the blocks after this one draw those two cases.
                        If (ACx_INT.MonSTATUS1(i) And 512) <> 512 And (ACx_INT.MonSTATUS1(i) And 1024) <> 1024 Then
                            BarGraphArray(ch).LCrtVal.Text = ACx_INT.MakeTextdata(i, 109)

                            ' All three texts must be numeric; otherwise the bar is collapsed to
                            ' zero height at the top of the frame.
                            If IsNumeric(ACx_INT.MakeTextdata(i, 109)) And IsNumeric(BarGraphArray(ch).LMax.Text) And IsNumeric(BarGraphArray(ch).LMin.Text) Then
                            'モニタバーのサイズと位置 Newスタイル2004/01/31
                            CrtData = CInt(ACx_INT.MakeTextdata(i, 109))
                            PVHi = CInt(BarGraphArray(ch).LMax.Text)
                            PVLo = CInt(BarGraphArray(ch).LMin.Text)

                            ' The background label's height is the full-scale bar length in
                            ' pixels.
                            SetPoint = BarGraphArray(ch).LBack.Height

                            mmm = PVHi - PVLo
                            Ratio = SetPoint / mmm
                            ' Worked example: LMax 100, LMin 0, a background height of 150 and a
                            ' current value of 40 give Ratio 1.5 and a bar 60 pixels high.
                            SetData = (CrtData - PVLo) * Ratio
                            BarGraphArray(ch).LBar.Height = SetData

                            ' The bar grows upward from the bottom of the background; in the
                            ' example Setloc is 150 - 60 = 90, so the top edge goes to y = 14 + 90
                            ' = 104.
                            Setloc = SetPoint - SetData
                            BarGraphArray(ch).LBar.Location = New System.Drawing.Point(10 + 0, 5 + 9 + Setloc)
                            Else
                                ' Width 24 and height 0, with the top edge at y = 15.
                                BarGraphArray(ch).LBar.Size = New System.Drawing.Point(24, 0)
                                BarGraphArray(ch).LBar.Location = New System.Drawing.Point(10 + 0, 15)
                            End If

                        End If

                        ' Bit 512 shows "----" with a full bar 149 pixels high, and bit 1024 below
                        ' shows "----" with an empty bar; if both bits are set, the later block
                        ' wins and the bar ends empty.
                        If (ACx_INT.MonSTATUS1(i) And 512) = 512 Then
                            BarGraphArray(ch).LCrtVal.Text = "----"
                            BarGraphArray(ch).LBar.Size = New System.Drawing.Point(24, 149)
                            BarGraphArray(ch).LBar.Location = New System.Drawing.Point(10 + 0, 15)

                        End If

                        If (ACx_INT.MonSTATUS1(i) And 1024) = 1024 Then
                            BarGraphArray(ch).LCrtVal.Text = "----"
                            BarGraphArray(ch).LBar.Size = New System.Drawing.Point(24, 0)
                            BarGraphArray(ch).LBar.Location = New System.Drawing.Point(10 + 0, 15)
                        End If

                    ElseIf ACx_INT.Devicechk(i) = -1 Then

                        BarGraphArray(ch).Visible = False

                    ElseIf ACx_INT.Devicechk(i) = 0 Then

                        BarGraphArray(ch).Visible = False
                    End If

                Else

                    BarGraphArray(ch).Visible = False
                End If


                ' Stops after channel 94, so on the tab holding i = 80 to 99, slots 15 to 19 are
                ' left as they were; MailHistory also scans only devices 0 to 94.
                If i = 94 Then
                    Exit Sub
                End If

            End With
        Next

        ' Leaving here keeps the normal path from falling into the handler's Resume Next.
        Exit Sub

ERR_1:
        Resume Next

    End Sub


    ''' <summary>
    ''' Each alarm uses a latch ErrSW(dev, slot). If the bit is set and the latch is 0, it is an
    ''' onset; if the bit is clear and the latch is 1, it is a recovery. A bit that stays the same
    ''' does nothing, so repeated calls log each change once.
    ''' </summary>
    Sub MailHistory()

        ' Stays Nothing unless an onset with mail enabled adds text, so one mail can carry blocks
        ' from many channels.
        Dim msg As String = Nothing

        For dev As Integer = 0 To 94

'------------------------------------------------
'   デバイスOFFは処理しない
'------------------------------------------------
            On Error GoTo ERR_1

            ' Only Devicechk = 1 is scanned, so devices with 2 are drawn by MainDispSet2 but never
            ' raise entries here, and their latches are left unchanged.
            If ACx_INT.Devicechk(dev) = 1 Then

                '------------------------------------------------
                '   RNGOVR
                '------------------------------------------------

                If (MonSTATUS1(dev) And 512) = 512 Then
                    ' Codes follow the slot: the onset code is slot + 1 and the recovery code is
                    ' slot + 13. HistoryWrite turns a code into the resource name Mailmsg plus
                    ' three digits, so slot 0 gives Mailmsg001 on onset and Mailmsg013 on
                    ' recovery.
                    If ACx_INT.ErrSW(dev, 0) = 0 Then

                        ' MailSelect(slot) only decides whether mail text is added; the latch and
                        ' the history entry are updated either way. Each block is the channel
                        ' name, the time and the alarm text, followed by a blank line.
                        If ACx_INT.MailSelect(0) = 1 Then
                            msg = msg + My.Resources.Mailmsg025 + ACx_INT.Chname(dev) + vbCrLf
                            msg = msg + My.Resources.Mailmsg027 + Format(Now, "HH:mm:ss") + vbCrLf
                            msg = msg + My.Resources.Mailmsg026 + My.Resources.Mailmsg001 + vbCrLf + vbCrLf
                        End If

                        ACx_INT.ErrSW(dev, 0) = 1
                        HistoryWrite(dev, 1)
                    End If
                Else
                    If ACx_INT.ErrSW(dev, 0) = 1 Then
                        ACx_INT.ErrSW(dev, 0) = 0
                        HistoryWrite(dev, 13)
                    End If
                End If

                '------------------------------------------------
                '   RNGUDR
                '------------------------------------------------
                If (MonSTATUS1(dev) And 1024) = 1024 Then
                    If ACx_INT.ErrSW(dev, 1) = 0 Then

                        If ACx_INT.MailSelect(1) = 1 Then
                            msg = msg + My.Resources.Mailmsg025 + ACx_INT.Chname(dev) + vbCrLf
                            msg = msg + My.Resources.Mailmsg027 + Format(Now, "HH:mm:ss") + vbCrLf
                            msg = msg + My.Resources.Mailmsg026 + My.Resources.Mailmsg002 + vbCrLf + vbCrLf
                        End If

                        ACx_INT.ErrSW(dev, 1) = 1
                        HistoryWrite(dev, 2)
                    End If
                Else
                    If ACx_INT.ErrSW(dev, 1) = 1 Then
                        ACx_INT.ErrSW(dev, 1) = 0
                        HistoryWrite(dev, 14)
                    End If
                End If

                '------------------------------------------------
                '   HBA
                '------------------------------------------------
                If (MonSTATUS1(dev) And 4) = 4 Then
                    If ACx_INT.ErrSW(dev, 6) = 0 Then

                        If ACx_INT.MailSelect(6) = 1 Then
                            msg = msg + My.Resources.Mailmsg025 + ACx_INT.Chname(dev) + vbCrLf
                            msg = msg + My.Resources.Mailmsg027 + Format(Now, "HH:mm:ss") + vbCrLf
                            msg = msg + My.Resources.Mailmsg026 + My.Resources.Mailmsg007 + vbCrLf + vbCrLf
                        End If

                        ACx_INT.ErrSW(dev, 6) = 1
                        HistoryWrite(dev, 7)
                    End If
                Else
                    If ACx_INT.ErrSW(dev, 6) = 1 Then
                        ACx_INT.ErrSW(dev, 6) = 0
                        HistoryWrite(dev, 19)
                    End If
                End If

                '------------------------------------------------
                '   PV_ER
                '------------------------------------------------
                If (MonSTATUS1(dev) And 8) = 8 Then
                    If ACx_INT.ErrSW(dev, 7) = 0 Then

                        If ACx_INT.MailSelect(7) = 1 Then
                            msg = msg + My.Resources.Mailmsg025 + ACx_INT.Chname(dev) + vbCrLf
                            msg = msg + My.Resources.Mailmsg027 + Format(Now, "HH:mm:ss") + vbCrLf
                            msg = msg + My.Resources.Mailmsg026 + My.Resources.Mailmsg008 + vbCrLf + vbCrLf
                        End If

                        ACx_INT.ErrSW(dev, 7) = 1
                        HistoryWrite(dev, 8)
                    End If
                Else
                    If ACx_INT.ErrSW(dev, 7) = 1 Then
                        ACx_INT.ErrSW(dev, 7) = 0
                        HistoryWrite(dev, 20)
                    End If
                End If

                '------------------------------------------------
                '   EVT1
                '------------------------------------------------
                If (MonSTATUS1(dev) And 16) = 16 Then
                    If ACx_INT.ErrSW(dev, 8) = 0 Then

                        If ACx_INT.MailSelect(8) = 1 Then
                            msg = msg + My.Resources.Mailmsg025 + ACx_INT.Chname(dev) + vbCrLf
                            msg = msg + My.Resources.Mailmsg027 + Format(Now, "HH:mm:ss") + vbCrLf
                            msg = msg + My.Resources.Mailmsg026 + My.Resources.Mailmsg009 + vbCrLf + vbCrLf
                        End If

                        ACx_INT.ErrSW(dev, 8) = 1
                        HistoryWrite(dev, 9)
                    End If
                Else
                    If ACx_INT.ErrSW(dev, 8) = 1 Then
                        ACx_INT.ErrSW(dev, 8) = 0
                        HistoryWrite(dev, 21)
                    End If
                End If

                '------------------------------------------------
                '   EVT2
                '------------------------------------------------
                If (MonSTATUS1(dev) And &H20) = &H20 Then
                    If ACx_INT.ErrSW(dev, 9) = 0 Then

                        If ACx_INT.MailSelect(9) = 1 Then
                            msg = msg + My.Resources.Mailmsg025 + ACx_INT.Chname(dev) + vbCrLf
                            msg = msg + My.Resources.Mailmsg027 + Format(Now, "HH:mm:ss") + vbCrLf
                            msg = msg + My.Resources.Mailmsg026 + My.Resources.Mailmsg010 + vbCrLf + vbCrLf
                        End If

                        ACx_INT.ErrSW(dev, 9) = 1
                        HistoryWrite(dev, 10)
                    End If
                Else
                    If ACx_INT.ErrSW(dev, 9) = 1 Then
                        ACx_INT.ErrSW(dev, 9) = 0
                        HistoryWrite(dev, 22)
                    End If
                End If

                '------------------------------------------------
                '   EVT3
                '------------------------------------------------
                If (MonSTATUS1(dev) And &H40) = &H40 Then
                    If ACx_INT.ErrSW(dev, 10) = 0 Then

                        If ACx_INT.MailSelect(10) = 1 Then
                            msg = msg + My.Resources.Mailmsg025 + ACx_INT.Chname(dev) + vbCrLf
                            msg = msg + My.Resources.Mailmsg027 + Format(Now, "HH:mm:ss") + vbCrLf
                            msg = msg + My.Resources.Mailmsg026 + My.Resources.Mailmsg011 + vbCrLf + vbCrLf
                        End If

                        ACx_INT.ErrSW(dev, 10) = 1
                        HistoryWrite(dev, 11)
                    End If
                Else
                    If ACx_INT.ErrSW(dev, 10) = 1 Then
                        ACx_INT.ErrSW(dev, 10) = 0
                        HistoryWrite(dev, 23)
                    End If
                End If

                '------------------------------------------------
                '   EVT5
                '------------------------------------------------
                If (MonSTATUS1(dev) And &H2000) = &H2000 Then
                    If ACx_INT.ErrSW(dev, 11) = 0 Then

                        If ACx_INT.MailSelect(11) = 1 Then
                            msg = msg + My.Resources.Mailmsg025 + ACx_INT.Chname(dev) + vbCrLf
                            msg = msg + My.Resources.Mailmsg027 + Format(Now, "HH:mm:ss") + vbCrLf
                            msg = msg + My.Resources.Mailmsg026 + My.Resources.Mailmsg012 + vbCrLf + vbCrLf
                        End If

                        ACx_INT.ErrSW(dev, 11) = 1
                        ' The onset code here is the EVT5 constant rather than a literal, so the
                        ' resource HistoryWrite reads depends on that constant's value.
                        HistoryWrite(dev, EVT5)
                    End If
                Else
                    If ACx_INT.ErrSW(dev, 11) = 1 Then
                        ACx_INT.ErrSW(dev, 11) = 0
                        HistoryWrite(dev, 24)
                    End If
                End If

                '------------------------------------------------
                '   EI1
                '------------------------------------------------
                If (MonSTATUS2(dev) And &H1) = &H1 Then
                    If ACx_INT.ErrSW(dev, 2) = 0 Then

                        If ACx_INT.MailSelect(2) = 1 Then
                            msg = msg + My.Resources.Mailmsg025 + ACx_INT.Chname(dev) + vbCrLf
                            msg = msg + My.Resources.Mailmsg027 + Format(Now, "HH:mm:ss") + vbCrLf
                            msg = msg + My.Resources.Mailmsg026 + My.Resources.Mailmsg003 + vbCrLf + vbCrLf
                        End If

                        ACx_INT.ErrSW(dev, 2) = 1
                        HistoryWrite(dev, 3)
                    End If
                Else
                    If ACx_INT.ErrSW(dev, 2) = 1 Then
                        ACx_INT.ErrSW(dev, 2) = 0
                        ' The recoveries for EI1, EI3 and EI4 pass the named constants rather than
                        ' literal codes.
                        HistoryWrite(dev, EI1)
                    End If
                End If

                '------------------------------------------------
                '   EI2
                '------------------------------------------------
                If (MonSTATUS2(dev) And &H2) = &H2 Then
                    If ACx_INT.ErrSW(dev, 3) = 0 Then

                        If ACx_INT.MailSelect(3) = 1 Then
                            msg = msg + My.Resources.Mailmsg025 + ACx_INT.Chname(dev) + vbCrLf
                            msg = msg + My.Resources.Mailmsg027 + Format(Now, "HH:mm:ss") + vbCrLf
                            msg = msg + My.Resources.Mailmsg026 + My.Resources.Mailmsg004 + vbCrLf + vbCrLf
                        End If

                        ACx_INT.ErrSW(dev, 3) = 1
                        HistoryWrite(dev, 4)
                    End If
                Else
                    If ACx_INT.ErrSW(dev, 3) = 1 Then
                        ACx_INT.ErrSW(dev, 3) = 0
                        HistoryWrite(dev, 16)
                    End If
                End If

                '------------------------------------------------
                '   EI3
                '------------------------------------------------
                If (MonSTATUS2(dev) And &H4) = &H4 Then
                    If ACx_INT.ErrSW(dev, 4) = 0 Then

                        If ACx_INT.MailSelect(4) = 1 Then
                            msg = msg + My.Resources.Mailmsg025 + ACx_INT.Chname(dev) + vbCrLf
                            msg = msg + My.Resources.Mailmsg027 + Format(Now, "HH:mm:ss") + vbCrLf
                            msg = msg + My.Resources.Mailmsg026 + My.Resources.Mailmsg005 + vbCrLf + vbCrLf
                        End If

                        ACx_INT.ErrSW(dev, 4) = 1
                        HistoryWrite(dev, 5)
                    End If
                Else
                    If ACx_INT.ErrSW(dev, 4) = 1 Then
                        ACx_INT.ErrSW(dev, 4) = 0
                        HistoryWrite(dev, EI3)
                    End If
                End If

                '------------------------------------------------
                '   EI4
                '------------------------------------------------
                If (MonSTATUS2(dev) And &H8) = &H8 Then
                    If ACx_INT.ErrSW(dev, 5) = 0 Then

                        If ACx_INT.MailSelect(5) = 1 Then
                            msg = msg + My.Resources.Mailmsg025 + ACx_INT.Chname(dev) + vbCrLf
                            msg = msg + My.Resources.Mailmsg027 + Format(Now, "HH:mm:ss") + vbCrLf
                            msg = msg + My.Resources.Mailmsg026 + My.Resources.Mailmsg006 + vbCrLf + vbCrLf
                        End If

                        ACx_INT.ErrSW(dev, 5) = 1
                        HistoryWrite(dev, 6)
                    End If
                Else
                    ' This latch test is <> 0 rather than = 1, so any non-zero latch counts as
                    ' active.
                    If ACx_INT.ErrSW(dev, 5) <> 0 Then
                        ACx_INT.ErrSW(dev, 5) = 0
                        HistoryWrite(dev, EI4)
                    End If
                End If

            End If
        Next

        ' Comparing a string with Nothing treats an empty string the same way, so no mail goes out
        ' when no text was added.
        If msg <> Nothing Then
            Mailpr(msg)
        End If

        Exit Sub

ERR_1:
        ' On an error anywhere in the scan, including one raised inside HistoryWrite, AlarmClear
        ' on the history form runs first, and then execution resumes after the failing statement
        ' of this method.
        SubDisp_History.AlarmClear()

        Resume Next
    End Sub


    ''' <summary>
    ''' ALMNo selects the message resource. ALMCnt is the slot written and grows by one at the end,
    ''' so entries build up in the order the events happen.
    ''' </summary>
    Private Sub HistoryWrite(ByVal DevNo As Integer, ByVal ALMNo As Integer)

        Dim filenum As Integer
        Dim i, j As Integer
        Dim fnum As FileAttribute
        Dim fattr As FileAttribute

        ' Rows 0 to 3 of column ALMCnt hold the date, the time, the channel name and the message
        ' text.
        ACx_INT.AlarmHistory(0, ALMCnt) = Format(Now, "yyyy/MM/dd")
        ACx_INT.AlarmHistory(1, ALMCnt) = Format(Now, "HH:mm:ss")

        ACx_INT.AlarmHistory(2, ALMCnt) = ACx_INT.Chname(DevNo)

        ' For example, ALMNo 7 looks up Mailmsg007; a name with no resource leaves GetString's
        ' Nothing in the entry.
        ACx_INT.AlarmHistory(3, ALMCnt) = My.Resources.Resources.ResourceManager.GetString("Mailmsg" + Format(ALMNo, "000"))

        ' Fills the grid newest first: with ALMCnt 2, rows 0, 1 and 2 get entries 2, 1 and 0, so
        ' the grid must already have at least ALMCnt + 1 rows.
        i = 0
        j = ALMCnt
        With SubDisp_History.DataGridView1
            Do
                .Rows(i).Cells(0).Value = ACx_INT.AlarmHistory(0, j)
                .Rows(i).Cells(1).Value = ACx_INT.AlarmHistory(1, j)
                .Rows(i).Cells(2).Value = ACx_INT.AlarmHistory(2, j)
                .Rows(i).Cells(3).Value = ACx_INT.AlarmHistory(3, j)
                j = j - 1
                i = i + 1
            Loop While j >= 0
        End With

        ' In demo mode only the array and the grid are updated, but the counter below still
        ' advances.
        If ACx_INT.Demoflg <> True Then
            If IO.File.Exists(ACx_INT.historyname) Then
                ' The attributes set here leave out ReadOnly so that opening the file for Output
                ' below can overwrite it.
                fnum = fattr And Not FileAttribute.ReadOnly
                IO.File.SetAttributes(ACx_INT.historyname, fnum)
            End If

            filenum = FreeFile()

            ' Output mode truncates the file, so the whole history is rewritten oldest first on
            ' every event; Write quotes each field and separates fields with commas, and WriteLine
            ' ends the record.
            FileOpen(filenum, ACx_INT.historyname, OpenMode.Output)
            For j = 0 To ACx_INT.ALMCnt
                Write(filenum, ACx_INT.AlarmHistory(0, j))
                Write(filenum, ACx_INT.AlarmHistory(1, j))
                Write(filenum, ACx_INT.AlarmHistory(2, j))
                WriteLine(filenum, ACx_INT.AlarmHistory(3, j))
            Next
            FileClose(filenum)

            ' The file is read-only between events, and the next call clears that attribute before
            ' opening it again.
            IO.File.SetAttributes(ACx_INT.historyname, IO.FileAttributes.ReadOnly)
        End If

        ' 履歴書き込みカウンタインクリメント
        ACx_INT.ALMCnt = ACx_INT.ALMCnt + 1

    End Sub

    ''' <summary>
    ''' Mails msg by SMTP to the server MailUser(0), from MailUser(1) to MailUser(2), subject
    ''' MailUser(3), body MailUser(4) then msg, logging in as MailUser(5) when one is set. A mail
    ''' that can't be sent is dropped, so that the history is kept.
    ''' </summary>
    Private Sub Mailpr(ByVal msg As String)
        Try
            ' Using disposes the client once its single send is done.
            Using Smtp As New System.Net.Mail.SmtpClient(ACx_INT.MailUser(0))
                If ACx_INT.MailUser(5) <> "" Then Smtp.Credentials = New System.Net.NetworkCredential(ACx_INT.MailUser(5), ACx_INT.MailPass)
                ' The arguments are from, to, subject and body, and the body is the fixed text, a
                ' line break, then the alarm blocks.
                Smtp.Send(ACx_INT.MailUser(1), ACx_INT.MailUser(2), ACx_INT.MailUser(3), ACx_INT.MailUser(4) & vbCrLf & msg)
            End Using
        Catch ex As Exception
        End Try
    End Sub

End Class
