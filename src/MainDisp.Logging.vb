' Writes measurement values for units 0 to 94 to a CSV log. The first call to Logging creates a
' log file with a timestamped name and writes its header, column headings and a first data row.
' Later calls reopen the path held in LblLogging.Text and append one row. ACx_INT holds the shared
' state: per-unit selection flags for PV, SV, MV and MV2, error and status arrays, and
' EndDevNo/EndCheck, which mark the last column so that its field ends each row. The other members
' compute the next run time in seconds since midnight, react to tab and radio changes, and look up
' numbered controls by reflection.
Partial Public Class MainDisp
    Inherits System.Windows.Forms.Form


    '****************************************************************************
    '* 機能: 操作ログを記憶する
    '* 
    '* 
    '* 
    '* 定義: Public Sub Logging()
    '*
    '****************************************************************************
    Sub Logging()

        ' PCnt indexes units 0 to 94 in every loop; TRACECnt stays 0 until FreeFile gives a file
        ' number, which the error handler tests before closing.
        Dim PCnt As Integer
        Dim TRACECnt As Integer
        ' The time is read once so the date and time fields of a row come from the same instant.
        Dim now_t As Date = DateTime.Now

        'エラー時ジャンプ
        On Error GoTo Error_Renamed

        'タイトル作成
        If ACx_INT.LogFileflg = False Then 'ログファイルをまだ作成していない場合

            ' The dialog is not shown here; its FileName only carries the path built by
            ' Makelogname.
            SaveFileDialog2.FileName = Makelogname()
            SaveFileDialog2.InitialDirectory = My.Application.Info.DirectoryPath & "\logging"
            ' The label is the only place the path is kept, and the append branch reopens the file
            ' from it, so it must not be overwritten while logging goes on.
            LblLogging.Text = SaveFileDialog2.FileName

            'ファイルオープン
            TRACECnt = FreeFile()
            ' Output mode creates the file, or truncates it if a file of that name already exists.
            FileOpen(TRACECnt, SaveFileDialog2.FileName, OpenMode.Output)

            'ヘッダー書き込み
            WriteLine(TRACECnt, My.Resources.Tracemsg006)
            ' Write leaves the record open for further fields, while WriteLine ends it; the two
            ' fields written here start the heading row, ahead of the unit columns.
            Write(TRACECnt, My.Resources.Tracemsg007)
            Write(TRACECnt, My.Resources.Tracemsg008)

            '最後がどのタイプか調べる
            For PCnt = 94 To 0 Step -1
                ACx_INT.EndDevNo = PCnt
                If (ACx_INT.MV2Check(PCnt) = 1) Then   'MV2を選択しているか？
                    ACx_INT.EndCheck = 4
                    Exit For
                ElseIf (ACx_INT.MVCheck(PCnt) = 1) Then   'MVを選択しているか？
                    ACx_INT.EndCheck = 3
                    Exit For
                ElseIf (ACx_INT.SVCheck(PCnt) = 1) Then   'SVを選択しているか？
                    ACx_INT.EndCheck = 2
                    Exit For
                ElseIf (ACx_INT.PVCheck(PCnt) = 1) Then   'PVを選択しているか？
                    ACx_INT.EndCheck = 1
                    Exit For
                End If
            Next

            '見出し書き込み
            For PCnt = 0 To 94
                ' Headings follow the same unit and kind order as the data rows; only the column
                ' matching EndDevNo and EndCheck uses WriteLine, so the heading row ends there.
                If ACx_INT.PVCheck(PCnt) = 1 And PCnt = ACx_INT.EndDevNo And ACx_INT.EndCheck = 1 Then 'PVを選択しているか？
                    WriteLine(TRACECnt, ACx_INT.Chname(PCnt) & "_PV")
                ElseIf ACx_INT.PVCheck(PCnt) = 1 Then 'PVを選択しているか？
                    Write(TRACECnt, ACx_INT.Chname(PCnt) & "_PV")
                End If
                If ACx_INT.SVCheck(PCnt) = 1 And PCnt = ACx_INT.EndDevNo And ACx_INT.EndCheck = 2 Then  'SVを選択しているか？
                    WriteLine(TRACECnt, ACx_INT.Chname(PCnt) & "_SV")
                ElseIf ACx_INT.SVCheck(PCnt) = 1 Then  'SVを選択しているか？
                    Write(TRACECnt, ACx_INT.Chname(PCnt) & "_SV")
                End If
                If ACx_INT.MVCheck(PCnt) = 1 And PCnt = ACx_INT.EndDevNo And ACx_INT.EndCheck = 3 Then   'MVを選択しているか？
                    WriteLine(TRACECnt, ACx_INT.Chname(PCnt) & "_MV")
                ElseIf ACx_INT.MVCheck(PCnt) = 1 Then 'MVを選択しているか？
                    Write(TRACECnt, ACx_INT.Chname(PCnt) & "_MV")
                End If
                If ACx_INT.MV2Check(PCnt) = 1 And PCnt = ACx_INT.EndDevNo And ACx_INT.EndCheck = 4 Then   'MV2を選択しているか？
                    WriteLine(TRACECnt, ACx_INT.Chname(PCnt) & "_MV2")
                ElseIf ACx_INT.MV2Check(PCnt) = 1 Then 'MV2を選択しているか？
                    Write(TRACECnt, ACx_INT.Chname(PCnt) & "_MV2")
                End If
            Next

            '時間書き込み
            Write(TRACECnt, now_t.ToShortDateString())
            Write(TRACECnt, now_t.ToLongTimeString())

            '計測データ書き込み
            For PCnt = 0 To 94
                If ACx_INT.PVCheck(PCnt) = 1 And PCnt = ACx_INT.EndDevNo And ACx_INT.EndCheck = 1 Then 'PVを選択しているか？
                    ' An error flag gives an empty field; status bit 512 gives the marker '-----U,
                    ' and bit 1024 gives '-----D. Bit 512 is tested first, so the U marker wins if
                    ' both bits are set. Otherwise MakeTextdata formats the PV with code 109.
                    If ACx_INT.PVErr(PCnt) = 1 Then
                        WriteLine(TRACECnt, "")
                    ElseIf ACx_INT.MonSTATUS1(PCnt) And 512 Then
                        WriteLine(TRACECnt, "'-----U")
                    ElseIf ACx_INT.MonSTATUS1(PCnt) And 1024 Then
                        WriteLine(TRACECnt, "'-----D")
                    Else
                        WriteLine(TRACECnt, ACx_INT.MakeTextdata(PCnt, 109))
                    End If

                ElseIf ACx_INT.PVCheck(PCnt) = 1 Then 'PVを選択しているか？
                    If ACx_INT.PVErr(PCnt) = 1 Then
                        Write(TRACECnt, "")
                    ElseIf ACx_INT.MonSTATUS1(PCnt) And 512 Then
                        Write(TRACECnt, "'-----U")
                    ElseIf ACx_INT.MonSTATUS1(PCnt) And 1024 Then
                        Write(TRACECnt, "'-----D")
                    Else
                        Write(TRACECnt, ACx_INT.MakeTextdata(PCnt, 109))
                    End If
                End If

                If ACx_INT.SVCheck(PCnt) = 1 And PCnt = ACx_INT.EndDevNo And ACx_INT.EndCheck = 2 Then  'SVを選択しているか？
                    If ACx_INT.SVErr(PCnt) = 1 Then
                        WriteLine(TRACECnt, "")
                    ElseIf ACx_INT.MonSTATUS2(PCnt) And &H1000 Then  'SV有効／無効
                        WriteLine(TRACECnt, ACx_INT.MakeTextdata(PCnt, 112))
                    Else
                        WriteLine(TRACECnt, ACx_INT.MakeTextdata(PCnt, 1))
                    End If
                ElseIf ACx_INT.SVCheck(PCnt) = 1 Then  'SVを選択しているか？
                    If ACx_INT.SVErr(PCnt) = 1 Then
                        Write(TRACECnt, "")
                    ElseIf ACx_INT.MonSTATUS2(PCnt) And &H1000 Then  'SV有効／無効
                        Write(TRACECnt, ACx_INT.MakeTextdata(PCnt, 112))
                    Else
                        Write(TRACECnt, ACx_INT.MakeTextdata(PCnt, 1))
                    End If
                End If
                If ACx_INT.MVCheck(PCnt) = 1 And PCnt = ACx_INT.EndDevNo And ACx_INT.EndCheck = 3 Then   'MVを選択しているか？
                    ' MV (code 110) and MV2 (code 111) have no status markers, only the error
                    ' check.
                    If ACx_INT.MVErr(PCnt) = 1 Then
                        WriteLine(TRACECnt, "")
                    Else
                        WriteLine(TRACECnt, ACx_INT.MakeTextdata(PCnt, 110))
                    End If
                ElseIf ACx_INT.MVCheck(PCnt) = 1 Then 'MVを選択しているか？
                    If ACx_INT.MVErr(PCnt) = 1 Then
                        Write(TRACECnt, "")
                    Else
                        Write(TRACECnt, ACx_INT.MakeTextdata(PCnt, 110))
                    End If
                End If
                If ACx_INT.MV2Check(PCnt) = 1 And PCnt = ACx_INT.EndDevNo And ACx_INT.EndCheck = 4 Then   'MV2を選択しているか？
                    If ACx_INT.MV2Err(PCnt) = 1 Then
                        WriteLine(TRACECnt, "")
                    Else
                        WriteLine(TRACECnt, ACx_INT.MakeTextdata(PCnt, 111))
                    End If
                ElseIf ACx_INT.MV2Check(PCnt) = 1 Then 'MV2を選択しているか？
                    If ACx_INT.MV2Err(PCnt) = 1 Then
                        Write(TRACECnt, "")
                    Else
                        Write(TRACECnt, ACx_INT.MakeTextdata(PCnt, 111))
                    End If
                End If
            Next

            ' ファイルクローズ
            FileClose(TRACECnt)
            ' Set only after the file was written and closed; an error before this leaves it
            ' False, so the next call builds a new file name again.
            ACx_INT.LogFileflg = True 'ログファイルを作成済み
        Else
            ' No headings are written here, and EndDevNo and EndCheck are not recomputed, so the
            ' row end follows the selections scanned when the file was created.
            TRACECnt = FreeFile()
            FileOpen(TRACECnt, LblLogging.Text, OpenMode.Append)
            '時間書き込み
            Write(TRACECnt, now_t.ToShortDateString())
            Write(TRACECnt, now_t.ToLongTimeString())

            '計測データ書き込み
            For PCnt = 0 To 94
                ' Unlike the first row, appended rows also give an empty field when Power_flg is
                ' set for the unit. This check comes after the error flag and before the status
                ' markers.
                If ACx_INT.PVCheck(PCnt) = 1 And PCnt = ACx_INT.EndDevNo And ACx_INT.EndCheck = 1 Then 'PVを選択しているか？
                    If ACx_INT.PVErr(PCnt) = 1 Then
                        WriteLine(TRACECnt, "")
                    ElseIf ACx_INT.Power_flg(PCnt) Then
                        WriteLine(TRACECnt, "")
                    ElseIf ACx_INT.MonSTATUS1(PCnt) And 512 Then
                        WriteLine(TRACECnt, "'-----U")
                    ElseIf ACx_INT.MonSTATUS1(PCnt) And 1024 Then
                        WriteLine(TRACECnt, "'-----D")
                    Else
                        WriteLine(TRACECnt, ACx_INT.MakeTextdata(PCnt, 109))
                    End If
                ElseIf ACx_INT.PVCheck(PCnt) = 1 Then 'PVを選択しているか？
                    If ACx_INT.PVErr(PCnt) = 1 Then
                        Write(TRACECnt, "")
                    ElseIf ACx_INT.Power_flg(PCnt) Then
                        Write(TRACECnt, "")
                    ElseIf ACx_INT.MonSTATUS1(PCnt) And 512 Then
                        Write(TRACECnt, "'-----U")
                    ElseIf ACx_INT.MonSTATUS1(PCnt) And 1024 Then
                        Write(TRACECnt, "'-----D")
                    Else
                        Write(TRACECnt, ACx_INT.MakeTextdata(PCnt, 109))
                    End If
                End If

                ' Same SV rules as the first row, with the added Power_flg blank.
                If ACx_INT.SVCheck(PCnt) = 1 And PCnt = ACx_INT.EndDevNo And ACx_INT.EndCheck = 2 Then  'SVを選択しているか？
                    If ACx_INT.SVErr(PCnt) = 1 Then
                        WriteLine(TRACECnt, "")
                    ElseIf ACx_INT.Power_flg(PCnt) Then
                        WriteLine(TRACECnt, "")
                    ElseIf ACx_INT.MonSTATUS2(PCnt) And &H1000 Then  'SV有効／無効
                        WriteLine(TRACECnt, ACx_INT.MakeTextdata(PCnt, 112))
                    Else
                        WriteLine(TRACECnt, ACx_INT.MakeTextdata(PCnt, 1))
                    End If
                ElseIf ACx_INT.SVCheck(PCnt) = 1 Then  'SVを選択しているか？
                    If ACx_INT.SVErr(PCnt) = 1 Then
                        Write(TRACECnt, "")
                    ElseIf ACx_INT.Power_flg(PCnt) Then
                        Write(TRACECnt, "")
                    ElseIf ACx_INT.MonSTATUS2(PCnt) And &H1000 Then  'SV有効／無効
                        Write(TRACECnt, ACx_INT.MakeTextdata(PCnt, 112))
                    Else
                        Write(TRACECnt, ACx_INT.MakeTextdata(PCnt, 1))
                    End If
                End If
                ' MV and MV2 columns likewise gain the Power_flg blank.
                If ACx_INT.MVCheck(PCnt) = 1 And PCnt = ACx_INT.EndDevNo And ACx_INT.EndCheck = 3 Then   'MVを選択しているか？
                    If ACx_INT.MVErr(PCnt) = 1 Then
                        WriteLine(TRACECnt, "")
                    ElseIf ACx_INT.Power_flg(PCnt) Then
                        WriteLine(TRACECnt, "")
                    Else
                        WriteLine(TRACECnt, ACx_INT.MakeTextdata(PCnt, 110))
                    End If
                ElseIf ACx_INT.MVCheck(PCnt) = 1 Then 'MVを選択しているか？
                    If ACx_INT.MVErr(PCnt) = 1 Then
                        Write(TRACECnt, "")
                    ElseIf ACx_INT.Power_flg(PCnt) Then
                        Write(TRACECnt, "")
                    Else
                        Write(TRACECnt, ACx_INT.MakeTextdata(PCnt, 110))
                    End If
                End If
                If ACx_INT.MV2Check(PCnt) = 1 And PCnt = ACx_INT.EndDevNo And ACx_INT.EndCheck = 4 Then   'MV2を選択しているか？
                    If ACx_INT.MV2Err(PCnt) = 1 Then
                        WriteLine(TRACECnt, "")
                    ElseIf ACx_INT.Power_flg(PCnt) Then
                        WriteLine(TRACECnt, "")
                    Else
                        WriteLine(TRACECnt, ACx_INT.MakeTextdata(PCnt, 111))
                    End If
                ElseIf ACx_INT.MV2Check(PCnt) = 1 Then 'MV2を選択しているか？
                    If ACx_INT.MV2Err(PCnt) = 1 Then
                        Write(TRACECnt, "")
                    ElseIf ACx_INT.Power_flg(PCnt) Then
                        Write(TRACECnt, "")
                    Else
                        Write(TRACECnt, ACx_INT.MakeTextdata(PCnt, 111))
                    End If
                End If

            Next
            ' ファイルクローズ
            FileClose(TRACECnt)
        End If
        ' Cleared after a successful write.
        ACx_INT.LogErrflg = False
        Exit Sub

Error_Renamed:
        ' Error 75 (path/file access error) and any other error except 9 (subscript out of range)
        ' show a message; error 9 is ignored silently. LogErrflg is held True while the modal box
        ' is open, so a call that fails during that time shows no second box.
        If Err.Number = 75 Then
            If ACx_INT.LogErrflg = False Then
                ACx_INT.LogErrflg = True
                MsgBox(My.Resources.msg010)
                ACx_INT.LogErrflg = False
            End If
        ElseIf Err.Number = 9 Then
        Else
            If ACx_INT.LogErrflg = False Then
                ACx_INT.LogErrflg = True
                MsgBox(My.Resources.msg011)
                ACx_INT.LogErrflg = False
            End If
        End If
        ' Closes the file if a file number was taken, so the next call can open it again.
        If TRACECnt <> 0 Then FileClose(TRACECnt)
    End Sub

    '****************************************************************************
    '* 機能: 次回の実行時刻を計算する
    '* 
    '* 
    '* 
    '* 定義: Public Sub Next_time_make()
    '*
    '****************************************************************************
    Sub Next_time_make()

        ' Val reads the leading number of Lbl_T2.Text, giving 0 if there is none; the value is
        ' added as seconds.
        ACx_INT.Nextadd = CInt(Val(Lbl_T2.Text))

        Dim now_t As Date = DateTime.Now
        ACx_INT.nowtim_H = now_t.Hour
        ACx_INT.nowtim_H = ACx_INT.nowtim_H * 3600
        ACx_INT.nowtim_M = now_t.Minute
        ACx_INT.nowtim_M = ACx_INT.nowtim_M * 60
        ACx_INT.nowtim_S = now_t.Second
        ' Seconds since midnight, from 0 to 86399.
        ACx_INT.nowtime = ACx_INT.nowtim_H + ACx_INT.nowtim_M + ACx_INT.nowtim_S
        ACx_INT.addtim = ACx_INT.nowtime + ACx_INT.Nextadd
        ' Wraps past midnight. Example: 23:59:30 gives 86370, and adding 60 gives 86430, which
        ' becomes 30.
        If (ACx_INT.addtim > 86399) Then
            ACx_INT.addtim = ACx_INT.addtim - 86400
        End If

    End Sub
    '****************************************************************************
    '* 機能: ログファイル名を作成する
    '* 
    '* 
    '* 
    '* 定義: Public Function Makelogname() As String
    '*
    '****************************************************************************
    Function Makelogname() As String
        Dim AP_pass As String
        Dim SV_pass As String

        ' カレントパス取得
        AP_pass = Application.StartupPath()

        'カレントドライブ設定
        ' Where paths have no drive letter (Mono), ChDrive fails and the path is used as it is.
        On Error Resume Next
        ' With Resume Next in effect for the rest of the function, a failing drive or directory
        ' change is skipped and the name is still built.
        ChDrive(My.Application.Info.DirectoryPath)
        ChDir(My.Application.Info.DirectoryPath)

        SV_pass = My.Application.Info.DirectoryPath + "\Logging\"
        Dim now_t As Date = DateTime.Now
        ' Fields are not zero-padded, so a time of 9:05:07 adds _9_5_7 before .csv.
        SV_pass = SV_pass + CStr(now_t.Year) + "_" + CStr(now_t.Month) + "_" + CStr(now_t.Day)
        SV_pass = SV_pass + "_" + CStr(now_t.Hour) + "_" + CStr(now_t.Minute) + "_" + CStr(now_t.Second) + ".csv"
        Makelogname = SV_pass

        Return Makelogname

    End Function

    ''' <summary>
    ''' The monitor (0) shows its units, the parameter (1) and program (2) tabs their unit's
    ''' settings; a tab shown again is redrawn.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        tabNo1 = TabControl1.SelectedIndex
        ACx_INT.datachangeflg = True
    End Sub

    ''' <summary>
    ''' Page tabNo2 shows the units 20 × tabNo2 to 20 × tabNo2 + 19: the bars are numbered anew
    ''' and show again only for units present, and the rows past unit 94 are emptied.
    ''' </summary>
    Private Sub TabControl2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl2.SelectedIndexChanged
        tabNo2 = TabControl2.SelectedIndex
        ' Example: page 4 covers units 80 to 99. All 20 bars are hidden first; units 80 to 94 get
        ' tabNo2Flg set, and grid rows 15 to 19, for units 95 to 99, have their five cells
        ' cleared.
        For i As Integer = 0 To 19
            BarGraphArray(i).Visible = False
            If 20 * tabNo2 + i <= 94 Then
                ACx_INT.tabNo2Flg(20 * tabNo2 + i) = True
            Else
                For cnt As Integer = 0 To 4
                    DataGridView1.Rows(i).Cells(cnt).Value = ""
                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' RadioButton1 shows the grid and hides all 20 bars; RadioButton2 only hides the grid and does
    ''' not make any bar visible itself.
    ''' </summary>
    Private Sub DisplaySelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.Click, RadioButton1.Click
        If sender Is RadioButton1 Then
            DataGridView1.Visible = True
            For i As Integer = 0 To 19
                BarGraphArray(i).Visible = False
            Next
        Else
            DataGridView1.Visible = False
        End If
    End Sub

#Region "Declare Functions"
    ''' <summary>
    ''' Collects objects named name1, name2 and so on, stopping at the first missing index, so a gap
    ''' ends the list: Label1, Label2 and Label4 give two items. Returns Nothing when name1 is
    ''' absent. The array's element type is taken from the first item, so ToArray throws if a later
    ''' item is not assignable to that type.
    ''' </summary>
    Public Shared Function GetControlArrayByName(ByVal frm As Form, ByVal name As String) As Object
        Dim arr As New ArrayList
        Dim index As Integer = 1

        Do
            Dim obj As Object = FindControlByFieldName(frm, name & index.ToString())
            index += 1
            If obj Is Nothing Then
                Exit Do
            End If

            arr.Add(obj)
        Loop

        'Return nothing rather than an empty array.
        If arr.Count = 0 Then
            Return Nothing
        End If

        Return arr.ToArray(arr(0).GetType())
    End Function

    ''' <summary>
    ''' Tries a property of that exact name first, then a field, public or not; DeclaredOnly means
    ''' members inherited from base classes are not found. Returns Nothing when neither exists.
    ''' </summary>
    Public Shared Function FindControlByFieldName(ByVal frm As Form, ByVal name As String) As Object
        Dim typ As Type = frm.GetType()

        'Check to see if we have a property.
        Dim propInfo As System.Reflection.PropertyInfo = typ.GetProperty(name, Reflection.BindingFlags.DeclaredOnly Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
        If (Not propInfo Is Nothing) Then
            Return propInfo.GetValue(frm, Nothing)
        End If


        'No property found, so let's look for a member variable.
        Dim fldInfo As System.Reflection.FieldInfo = typ.GetField(name, Reflection.BindingFlags.DeclaredOnly Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
        If fldInfo Is Nothing Then Return Nothing
        Return fldInfo.GetValue(frm)
    End Function
#End Region

End Class
