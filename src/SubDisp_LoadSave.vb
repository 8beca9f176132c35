''' <summary>
''' Moves one device's numbered setting values between a text file and the connected device, through
''' that device's row of SetDevPara. Picking a channel name in the combo sets DevCh. Both buttons
''' refuse to act while the device's status words show it running or in emergency stop. Saving reads
''' every address from the device (or from SetData in demo mode) into the row, then writes one value
''' per line. Loading reads the lines back into the row and sends each value through CopyPara, nine
''' fixed addresses first, while ReadDisp shows progress and MainDisp and SubDisp_Set are disabled.
''' </summary>
Public Class SubDisp_LoadSave
    ''' <summary>
    ''' Channel index (0 to 94) of the device being edited; it stays 0 until the combo matches a
    ''' name, and it indexes both SetDevPara and the ACx_INT arrays.
    ''' </summary>
    Dim DevCh As Integer '編集中のアドレスをセットする

    ''' <summary>
    ''' Cached setting values with a row per channel and a column per address; load and save use
    ''' columns 1 to AdrNo of the DevCh row, and column 0 is not touched here.
    ''' </summary>
    Dim SetDevPara(95, ACx_INT.AdrNo) As Short
#Region "Event Procedure"

    ''***************************************************************************
    '''<summary>
    '''SEF_VELDEVEX 設定値のロード
    '''</summary>
    ''********************************************************************** **** 
    Private Sub SubDisp_LoadSave_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim a As Integer
        ' The bar counts addresses, so its range matches the 1 to AdrNo loops below.
        ReadDisp.WaitBar.Minimum = 0
        ReadDisp.WaitBar.Maximum = ACx_INT.AdrNo

        CmbCH.Items.Clear()

        ' Only channels whose Devicechk entry is nonzero are listed, in index order; selecting the
        ' first one added raises SelectedIndexChanged, which sets DevCh. With no device present
        ' the combo stays empty and DevCh keeps its value.
        For a = 0 To 94
            If ACx_INT.Devicechk(a) <> 0 Then
                CmbCH.Items.Add(ACx_INT.Chname(a))
                If CmbCH.SelectedIndex = -1 Then
                    CmbCH.SelectedIndex = 0
                End If
            End If
        Next
    End Sub

    ''***************************************************************************
    '''<summary>
    '''SEF_VELDEVEX 表示中機器アドレスの選択処理
    '''</summary>
    ''********************************************************************** **** 
    Private Sub CmbCH_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbCH.SelectedIndexChanged
        Dim a As Integer
        ' Maps the shown name back to its channel index by scanning all 95 names; if two channels
        ' share a name, the highest index wins.
        For a = 0 To 94
            '接続機器を選択
            If CmbCH.Text = ACx_INT.Chname(a) Then
                If DevCh <> a Then
                    DevCh = a
                End If
            End If
        Next

    End Sub

    ''***************************************************************************
    '''<summary>
    '''SEF_VELDEVEX データ読込ボタン押下時の処理
    '''</summary>
    ''********************************************************************** ****
    Private Sub BtnLoad_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnLoad.Click
        Dim buf As String = ""
        Dim FNum As Integer
        Dim fileflg As String
        Dim StartLine As Integer
        ' Addresses written one by one before the rest, in this order; the Case list in the second
        ' write loop must hold the same values so that none is sent twice or skipped.
        Dim SaveData() As Short = {26, 22, 23, 44, 45, 46, 47, 48, 84}
        Dim stb As String

        '運転中
        If (ACx_INT.MonSTATUS1(DevCh) And &H2000) = &H2000 Then
            MsgBox(My.Resources.msg502, MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        '緊急停止中
        If ((ACx_INT.MonSTATUS2(DevCh) And &H1000) = &H1000 And (ACx_INT.MonSTATUS2(DevCh) And &H2000) = &H2000) Then
            MsgBox(My.Resources.msg503, MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        stb = My.Resources.msg030
        fileflg = MsgBox(stb, MsgBoxStyle.YesNo Or MsgBoxStyle.Question)
        If fileflg = vbYes Then
            BtnCancel.Enabled = False

            With OpenFileDialog1
                Try
                    OpenFileDialog1.InitialDirectory = My.Application.Info.DirectoryPath & "\Setdata\"
                    .Filter = "*.tdf(TextDataFile)|*.tdf"
                    .DefaultExt = ".tdf"
                    .FileName = ""

                    If .ShowDialog() = Windows.Forms.DialogResult.OK Then    'ファイル名の入力とOKボタンの押下

                        ' Files over 100000 bytes are rejected before anything is read and before
                        ' the other buttons are disabled, so only Cancel needs re-enabling on this
                        ' path.
                        If FileLen(.FileName) > 100000 Then   'ファイルサイズの確認　100KB越えの場合データ異常と判断   
                            MsgBox(My.Resources.msg035, MsgBoxStyle.Exclamation)
                            BtnCancel.Enabled = True
                            Exit Sub    '100Kを越える場合は強制的にキャンセル
                        End If

                        BtnLoad.Enabled = False
                        BtnSave.Enabled = False
                        BtnCancel.Enabled = False

                        '最大行を計算
                        Dim sr As New System.IO.StreamReader(.FileName)
                        ' A first pass counts the lines so that the Input loop below makes one
                        ' read per line; a file saved by this form has AdrNo lines with one value
                        ' each.
                        Dim counter As Integer = 0

                        While Not sr.EndOfStream
                            sr.ReadLine()
                            counter += 1
                        End While
                        Console.WriteLine(counter)
                        sr.Close()

                        ACx_INT.ReadState = 2
                        ReadDisp.Show()
                        ReadDisp.Refresh()
                        ' The other forms are disabled because DoEvents in the loops keeps
                        ' handling messages; they are enabled again after the transfer and in the
                        ' Catch block.
                        MainDisp.Enabled = False
                        SubDisp_Set.Enabled = False

                        buf = ""
                        FNum = FreeFile()

                        FileOpen(FNum, .FileName, OpenMode.Input)

                        ' Line k of the file becomes address k of this channel; Val turns text
                        ' that is not a number into 0.
                        For StartLine = 1 To counter
                            Input(FNum, buf)
                            SetDevPara(DevCh, StartLine) = Val(buf)
                            Windows.Forms.Application.DoEvents()
                        Next

                        '//////////////////////////////設定値の書き込み
                        For StartLine = 0 To 8
                            ' In demo mode the value goes straight into both SetData arrays with
                            ' no device traffic; otherwise CopyPara sends it.
                            If ACx_INT.Demoflg = True Then
                                ACx_INT.SetData(DevCh, SaveData(StartLine)) = SetDevPara(DevCh, SaveData(StartLine))
                                ACx_INT.SetData2(DevCh, SaveData(StartLine)) = SetDevPara(DevCh, SaveData(StartLine))
                                ACx_INT.datachangeflg = True
                            Else
                                CopyPara(SaveData(StartLine))
                            End If
                            Windows.Forms.Application.DoEvents()
                        Next

                        '他データの書き込み
                        For StartLine = 1 To counter

                            ' The nine addresses already sent above fall into the empty Case
                            ' branch and are skipped here.
                            Select Case StartLine
                                Case 26, 22, 23, 44, 45, 46, 47, 48, 84    '個別書き込み
                                Case Else
                                    If ACx_INT.Demoflg = True Then
                                        ACx_INT.SetData(DevCh, StartLine) = SetDevPara(DevCh, StartLine)
                                        ACx_INT.SetData2(DevCh, StartLine) = SetDevPara(DevCh, StartLine)
                                        ACx_INT.datachangeflg = True
                                    Else
                                        CopyPara(StartLine)
                                    End If
                            End Select
                            ' Progress is counted by address up to counter, against the maximum of
                            ' AdrNo set when the form loaded.
                            ReadDisp.WaitBar.Value = StartLine

                            Windows.Forms.Application.DoEvents()
                        Next

                        FileClose(FNum)
                        MainDisp.Enabled = True
                        SubDisp_Set.Enabled = True
                        ReadDisp.Close()

                        '//////////////////////////////設定値の更新
                        Dim startNo As Integer = 1
                        Dim PrtNo As Integer = 0
                        ' SetDataRead for this channel is cleared. If the channel is one of the
                        ' three selected ones, the whole setting set is read back from the device,
                        ' so the cached values follow what the device now holds.
                        ACx_INT.datachangeflg = True
                        ACx_INT.SetDataRead(DevCh) = 0
                        If DevCh = ACx_INT.SelCh Or DevCh = ACx_INT.SelCh2 Or DevCh = ACx_INT.SelCh3 Then
                            ' With startNo at 1, the bar's maximum is just AdrNo.
                            ReadDisp.WaitBar.Maximum = startNo * ACx_INT.AdrNo
                            ACx_INT.ReadState = 0
                            ReadDisp.Show()
                            ReadDisp.Refresh()
                            MainDisp.Enabled = False
                            SubDisp_Set.Enabled = False
                            startNo = 1
                            PrtNo = 0
                            If ACx_INT.Demoflg = False Then
                                ACx_INT.Setdata_read(DevCh, startNo, PrtNo)         '全てのアドレスに対して設定値を取り込む
                            End If
                            MainDisp.Enabled = True
                            SubDisp_Set.Enabled = True
                            ReadDisp.Close()
                            ACx_INT.datachangeflg = True
                        End If

                        MsgBox(My.Resources.msg031, MsgBoxStyle.Information, My.Resources.msg032)
                        BtnCancel.Enabled = True
                        BtnLoad.Enabled = True
                        BtnSave.Enabled = True
                        Exit Sub

                    End If  'ファイル名入力錠
                    BtnLoad.Enabled = True
                    BtnSave.Enabled = True
                    BtnCancel.Enabled = True
                Catch ex As Exception
                    ' FNum is nonzero only once FreeFile has run, so a failure before that skips
                    ' FileClose.
                    If FNum <> 0 Then FileClose(FNum)
                    MsgBox(My.Resources.msg436 & vbCrLf & My.Resources.msg438, MsgBoxStyle.Critical, My.Resources.msg007)
                    BtnCancel.Enabled = True
                    BtnLoad.Enabled = True
                    BtnSave.Enabled = True
                    MainDisp.Enabled = True
                    SubDisp_Set.Enabled = True
                    ReadDisp.Close()
                End Try
            End With
        End If
    End Sub

    ''***************************************************************************
    '''<summary>
    '''SEF_VELDEVEX 設定値の書き込み処理
    '''</summary>
    ''********************************************************************** **** 
    Sub CopyPara(ByVal ComNo As Short)
        Dim Recbuf As String
        Dim retPara As String
        Dim CommandNo As String
        Dim RetBuff As String

        '運転中は書き込みを行わない
        '運転中
        If (ACx_INT.MonSTATUS1(DevCh) And &H2000) = &H2000 Then
            Exit Sub
        End If

        ' Address 21 gets a fixed timeout of 2500; every other address uses the shared
        ' ACx_INT.Timeout, which each call sets again.
        If ComNo = 21 Then
            ACx_INT.ACxCom.TimeOut = 2500
        Else
            ACx_INT.ACxCom.TimeOut = ACx_INT.Timeout
        End If

        ' Both fields are four hex digits padded on the left with zeros. An address of 300 gives
        ' 012C, a value of 26 gives 001A, and a negative Short such as -1 gives FFFF.
        CommandNo = Strings.Right("0000" & Hex(ACx_INT.CommandAdr(ComNo)), 4)
        retPara = Strings.Right("0000" & Hex(SetDevPara(DevCh, ComNo)), 4)

        ' The device is addressed by the character 32 + DevCh, so channel 3 becomes "#".
        Recbuf = ACx_INT.Sendcomm(Chr(32 + DevCh), " ", "P", CommandNo, retPara, 3)

        'RET_CHECK
        RetBuff = Strings.Left(Recbuf, 1)

        If RetBuff = Chr(ACK) Then
            ACx_INT.datachangeflg = True
        ElseIf RetBuff = Chr(NAK) Then
            If Mid(Recbuf, 3, 1) = "5" Then
                MainDisp.GroupBox2.Visible = True
                Beep()
                Exit Sub
            End If
        End If

    End Sub

    ''***************************************************************************
    '''<summary>
    '''SEF_VELDEVEX データ保存ボタン押下時の処理
    '''</summary>
    ''********************************************************************** ****
    Private Sub BtnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        ' Reads the channel's settings into SetDevPara first and then writes them to the chosen
        ' file, so the device is read even if the file dialog is cancelled.
        Dim StartLine As Short
        Dim FNum As String
        Dim CommandNo As String
        Dim RetBuff As String
        Dim Recbuf As String
        Dim attribute As FileAttribute
        Dim curAttribute As FileAttribute

        '運転中
        If (ACx_INT.MonSTATUS1(DevCh) And &H2000) = &H2000 Then
            MsgBox(My.Resources.msg500, MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        '緊急停止中
        If ((ACx_INT.MonSTATUS2(DevCh) And &H1000) = &H1000 And (ACx_INT.MonSTATUS2(DevCh) And &H2000) = &H2000) Then
            MsgBox(My.Resources.msg501, MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        BtnLoad.Enabled = False
        BtnSave.Enabled = False
        BtnCancel.Enabled = False


        ACx_INT.ReadState = 1
        ReadDisp.Show()
        ReadDisp.Refresh()
        MainDisp.Enabled = False
        SubDisp_Set.Enabled = False

        ' Every address from 1 to AdrNo is captured; in demo mode the values come from SetData and
        ' the progress bar is not moved.
        For StartLine = 1 To ACx_INT.AdrNo
            If ACx_INT.Demoflg = True Then
                SetDevPara(DevCh, StartLine) = ACx_INT.SetData(DevCh, StartLine)
            Else
                ' Moving the counter on makes this pass read 109 and the next pass start at 110,
                ' so address 108 keeps whatever SetDevPara already held.
                If StartLine = 108 Then StartLine += 1   '108はコマンド０８，０９の応答がないためスキップ
                CommandNo = Strings.Right("0000" & Hex(ACx_INT.CommandAdr(StartLine)), 4)
                ' Sent without P and without data; on an ACK the reply's first data field carries
                ' the value for this address.
                Recbuf = ACx_INT.Sendcomm(Chr(32 + DevCh), " ", " ", CommandNo, "", 3)

                'RET_CHECK
                RetBuff = Strings.Left(Recbuf, 1)
                If RetBuff = Chr(ACK) Then
                    ' The field is hex text, so 00FF becomes 255; any reply other than ACK stores
                    ' 0 for that address.
                    SetDevPara(DevCh, StartLine) = Val("&H" & ACx_INT.ACxCom.GetNData(Recbuf, 1))
                Else
                    SetDevPara(DevCh, StartLine) = 0
                End If
                ReadDisp.WaitBar.Value = StartLine
            End If
            Windows.Forms.Application.DoEvents()
        Next
        MainDisp.Enabled = True
        SubDisp_Set.Enabled = True
        ReadDisp.Close()

        With SaveFileDialog1
            Try
                SaveFileDialog1.InitialDirectory = My.Application.Info.DirectoryPath & "\Setdata\"
                .Filter = "*.tdf(TextDataFile)|*.tdf"
                .DefaultExt = "tdf"

                If .ShowDialog() = Windows.Forms.DialogResult.OK Then    'ファイル名の入力とOKボタンの押下

                    '同名ファイルチェック
                    If Dir(.FileName, 0) <> "" Then
                        Select Case MsgBox(My.Resources.msg050, vbYesNo + vbQuestion)

                            Case vbYes                  'OKボタン押下
                                '読込み専用を解除
                                attribute = curAttribute And Not FileAttribute.ReadOnly
                                System.IO.File.SetAttributes(.FileName, attribute)

                            Case vbNo                   'Cancel押下
                                MsgBox(My.Resources.msg051, MsgBoxStyle.OkOnly)
                                BtnLoad.Enabled = True
                                BtnSave.Enabled = True
                                BtnCancel.Enabled = True
                                Exit Sub
                        End Select
                    End If   '同一ファイル名処理

                    '//////////////////////////////ファイル書き込み
                    FNum = FreeFile()

                    ' OpenMode.Output empties the file, and WriteLine puts each value on its own
                    ' line starting with address 1, which is the layout that loading reads back by
                    ' line number.
                    FileOpen(FNum, .FileName, OpenMode.Output)
                    For StartLine = 1 To ACx_INT.AdrNo
                        WriteLine(FNum, SetDevPara(DevCh, StartLine))
                    Next

                    FileClose(FNum)
                    ' The saved file is marked read-only, so overwriting it later goes through the
                    ' confirmation above.
                    System.IO.File.SetAttributes(.FileName, System.IO.FileAttributes.ReadOnly)
                    MsgBox(My.Resources.msg033, MsgBoxStyle.Information, My.Resources.msg034)

                    BtnLoad.Enabled = True
                    BtnSave.Enabled = True
                    BtnCancel.Enabled = True
                    Exit Sub
                End If
                BtnLoad.Enabled = True
                BtnSave.Enabled = True
                BtnCancel.Enabled = True
            Catch ex As Exception
                ' FNum stays empty unless FreeFile has run, so a failure before the file step
                ' skips FileClose.
                If FNum <> "" Then FileClose(FNum)
                MsgBox(My.Resources.msg435 & vbCrLf & My.Resources.msg437, MsgBoxStyle.Critical, My.Resources.msg007)
                BtnCancel.Enabled = True
                BtnLoad.Enabled = True
                BtnSave.Enabled = True
                Exit Sub
            End Try
        End With
    End Sub

    ''***************************************************************************
    '''<summary>
    '''SEF_VELDEVEX キャンセルボタン押下時の処理
    '''</summary>
    ''********************************************************************** ****
    Private Sub BtnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        Me.Close()
    End Sub

#End Region

End Class
