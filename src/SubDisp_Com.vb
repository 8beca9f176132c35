' Loads the serial link settings from the registry into seven combo boxes, lets the user pick new
' values or a demo mode, and on OK writes them back to both the registry and the shared fields of
' ACx_INT. The Load handler fills the combos, either with fixed defaults in demo mode or by
' matching each stored string to a combo index. The OK handler reverses this by saving each
' combo's Text. Whether MainDisp.Timer1 is enabled decides the cancel caption, whether the demo
' checkbox shows, whether a restart notice appears and whether closing without OK asks for
' confirmation. BtnOKFlg carries the OK result from the click handler to FormClosing.
Imports System.Activator
Imports Microsoft.VisualBasic.PowerPacks

''' <summary>
''' Dialog for the serial link settings. Values live in the user's registry under REGNAME1
''' / REGNAME2 and are shown by combo index, so each combo's item order must match the indices
''' used below.
''' </summary>
Public Class SubDisp_Com

    ''' <summary>
    ''' Stays False unless OK was clicked; FormClosing reads it to tell an OK close from any other
    ''' close, including Cancel and the window's close box.
    ''' </summary>
    Private BtnOKFlg As Boolean  'サブ画面のボタン「OK」を押下結果

    'モジュールＩＮＩ設定用「Comm.Ini」フォームロード処理
    Private Sub SubDisp_Com_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' In demo mode the registry is not read and ACx_INT's setting fields are left unchanged;
        ' the combos only show defaults, with timeout index 3 matching the registry default of 400
        ' used below.
        If ACx_INT.Demoflg Then
            'デモ（オフライン）の場合
            CmbPort.SelectedIndex = 0
            CmbSpeed.SelectedIndex = 0
            CmbDatabit.SelectedIndex = 0
            CmbParity.SelectedIndex = 0
            CmbStopbit.SelectedIndex = 0
            CmbTimeout.SelectedIndex = 3
            CmbSend.SelectedIndex = 0
        Else
            '「Comm.ini」"PORT"項目からのレジストリー取得処理（CommPort変数に格納処理）
            ACx_INT.CommPort = GetSetting(REGNAME1, REGNAME2, "Port", "COM1")
            ' Each stored string is matched exactly, case included. An unknown value selects index
            ' 0, but ACx_INT.CommPort keeps the stored text until OK overwrites it with the combo
            ' text. Example: a stored COM9 shows COM1 while CommPort still holds COM9.
            Select Case ACx_INT.CommPort
                Case "COM1"
                    CmbPort.SelectedIndex = 0
                Case "COM2"
                    CmbPort.SelectedIndex = 1
                Case "COM3"
                    CmbPort.SelectedIndex = 2
                Case "COM4"
                    CmbPort.SelectedIndex = 3
                Case "COM5"
                    CmbPort.SelectedIndex = 4
                Case "COM6"
                    CmbPort.SelectedIndex = 5
                Case "COM7"
                    CmbPort.SelectedIndex = 6
                Case "COM8"
                    CmbPort.SelectedIndex = 7
                Case Else
                    CmbPort.SelectedIndex = 0        '初期値
            End Select

            '「Comm.ini」"SPEED"項目からのレジストリー取得処理（Speed変数に格納処理）
            ACx_INT.Speed = GetSetting(REGNAME1, REGNAME2, "Speed", "9600")
            ' Same pattern as the port: only the three listed speeds have an index, and any other
            ' stored speed is displayed as 9600 but kept as read in ACx_INT.Speed.
            Select Case ACx_INT.Speed
                Case "9600"
                    CmbSpeed.SelectedIndex = 0
                Case "19200"
                    CmbSpeed.SelectedIndex = 1
                Case "38400"
                    CmbSpeed.SelectedIndex = 2
                Case Else
                    CmbSpeed.SelectedIndex = 0        '初期値
            End Select

            '「Comm.ini」"DATABIT"項目からのレジストリー取得処理（Databit変数に格納処理）
            ACx_INT.Databit = GetSetting(REGNAME1, REGNAME2, "Databit", "7")
            Select Case ACx_INT.Databit
                Case "7"
                    CmbDatabit.SelectedIndex = 0
                Case "8"
                    CmbDatabit.SelectedIndex = 1
                Case Else
                    CmbDatabit.SelectedIndex = 0        '初期値
            End Select

            '「Comm.ini」"PARITY"項目からのレジストリー取得処理（Parity変数とParity_I変数に格納処理）
            ACx_INT.Parity = GetSetting(REGNAME1, REGNAME2, "Parity", "EVEN")
            ' Parity_I is a numeric code kept alongside the text: EVEN gives 2, ODD 1, NONE 0, and
            ' anything else falls back to 2 like EVEN. The same mapping is repeated in both OK
            ' branches and must stay in step with this one.
            Select Case ACx_INT.Parity
                Case "EVEN"
                    CmbParity.SelectedIndex = 0
                    ACx_INT.Parity_I = 2
                Case "ODD"
                    CmbParity.SelectedIndex = 1
                    ACx_INT.Parity_I = 1
                Case "NONE"
                    CmbParity.SelectedIndex = 2
                    ACx_INT.Parity_I = 0
                Case Else
                    CmbParity.SelectedIndex = 0        '初期値
                    ACx_INT.Parity_I = 2
            End Select

            '「Comm.ini」"STOPBIT"項目からのレジストリー取得処理（Stopbit変数に格納処理）
            ACx_INT.Stopbit = GetSetting(REGNAME1, REGNAME2, "Stopbit", "1")
            Select Case ACx_INT.Stopbit
                Case "1"
                    CmbStopbit.SelectedIndex = 0
                Case "2"
                    CmbStopbit.SelectedIndex = 1
                Case Else
                    CmbStopbit.SelectedIndex = 0        '初期値
            End Select

            '「Comm.ini」"TIMEOUT"項目からのレジストリー取得処理（Timeout変数に格納処理）
            ACx_INT.Timeout = GetSetting(REGNAME1, REGNAME2, "Timeout", "400")
            ' The index order must match the combo's item list: 100 through 1000 in steps of 100
            ' take indices 0 to 9, then 1500, 2000, 3000 and 4000 take 10 to 13. An unlisted value
            ' such as 1200 shows index 3, that is 400.
            Select Case ACx_INT.Timeout
                Case "100"
                    CmbTimeout.SelectedIndex = 0
                Case "200"
                    CmbTimeout.SelectedIndex = 1
                Case "300"
                    CmbTimeout.SelectedIndex = 2
                Case "400"
                    CmbTimeout.SelectedIndex = 3
                Case "500"
                    CmbTimeout.SelectedIndex = 4
                Case "600"
                    CmbTimeout.SelectedIndex = 5
                Case "700"
                    CmbTimeout.SelectedIndex = 6
                Case "800"
                    CmbTimeout.SelectedIndex = 7
                Case "900"
                    CmbTimeout.SelectedIndex = 8
                Case "1000"
                    CmbTimeout.SelectedIndex = 9
                Case "1500"
                    CmbTimeout.SelectedIndex = 10
                Case "2000"
                    CmbTimeout.SelectedIndex = 11
                Case "3000"
                    CmbTimeout.SelectedIndex = 12
                Case "4000"
                    CmbTimeout.SelectedIndex = 13
                Case Else
                    CmbTimeout.SelectedIndex = 3        '初期値
            End Select

            '「Comm.ini」"SEND"項目からのレジストリー取得処理（Send変数に格納処理）
            ACx_INT.Send = GetSetting(REGNAME1, REGNAME2, "Send", "0")
            ' 0 to 100 in steps of 10 take indices 0 to 10, and 200 and 300 take 11 and 12;
            ' anything else shows index 0.
            Select Case ACx_INT.Send
                Case "0"
                    CmbSend.SelectedIndex = 0
                Case "10"
                    CmbSend.SelectedIndex = 1
                Case "20"
                    CmbSend.SelectedIndex = 2
                Case "30"
                    CmbSend.SelectedIndex = 3
                Case "40"
                    CmbSend.SelectedIndex = 4
                Case "50"
                    CmbSend.SelectedIndex = 5
                Case "60"
                    CmbSend.SelectedIndex = 6
                Case "70"
                    CmbSend.SelectedIndex = 7
                Case "80"
                    CmbSend.SelectedIndex = 8
                Case "90"
                    CmbSend.SelectedIndex = 9
                Case "100"
                    CmbSend.SelectedIndex = 10
                Case "200"
                    CmbSend.SelectedIndex = 11
                Case "300"
                    CmbSend.SelectedIndex = 12
                Case Else
                    CmbSend.SelectedIndex = 0       '初期値
            End Select
        End If

        ' When MainDisp.Timer1 is running, the demo checkbox is hidden, which sends a later OK
        ' click to the ElseIf branch of the click handler instead of the checkbox branch.
        If MainDisp.Timer1.Enabled Then

            BtnCancel.Text = My.Resources.msg493    '「戻る」

            CkbDemo.Visible = False
        Else

            BtnCancel.Text = My.Resources.msg043    '「取消」

            CkbDemo.Visible = True
        End If
    End Sub

    'サブ画面のボタン押下処理
    Private Sub MyBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnOk.Click, BtnCancel.Click
        ' Select Case True runs the first Case whose expression is True, so OK takes the first
        ' branch, while Cancel matches nothing and only closes the form with BtnOKFlg still False.
        Select Case True
            Case sender Is BtnOk
                ' With the checkbox visible, its state decides everything. With it hidden,
                ' settings are saved only when not already in demo mode, so an OK while Demoflg is
                ' True changes nothing but still counts as OK.
                If CkbDemo.Visible Then
                    If CkbDemo.Checked Then
                        'デモチェック有りの場合
                        ACx_INT.Demoflg = True
                    Else
                        'デモチェック無しの場合
                        'サイズは軽減したが起動が遅くなるため、ＩＮＩファイルの代わりにレジストリーデータベース
                        '　を使用を採用
                        ACx_INT.Demoflg = False
                        ' Each combo's Text is saved, not its index, so item text must equal the
                        ' strings the Load handler matches; otherwise the next load falls through
                        ' to the Case Else defaults.
                        SaveSetting(REGNAME1, REGNAME2, "Port", CmbPort.Text)
                        SaveSetting(REGNAME1, REGNAME2, "Speed", CmbSpeed.Text)
                        SaveSetting(REGNAME1, REGNAME2, "Databit", CmbDatabit.Text)
                        SaveSetting(REGNAME1, REGNAME2, "Parity", CmbParity.Text)
                        SaveSetting(REGNAME1, REGNAME2, "Stopbit", CmbStopbit.Text)
                        SaveSetting(REGNAME1, REGNAME2, "Timeout", CmbTimeout.Text)
                        SaveSetting(REGNAME1, REGNAME2, "Send", CmbSend.Text)

                        ' The shared fields are set from the same combo texts, so the in-memory
                        ' values agree with what was just written to the registry.
                        ACx_INT.CommPort = CmbPort.Text

                        ACx_INT.Speed = CmbSpeed.Text

                        ACx_INT.Databit = CmbDatabit.Text

                        ACx_INT.Parity = CmbParity.Text
                        Select Case ACx_INT.Parity
                            Case "EVEN"
                                ACx_INT.Parity_I = 2
                            Case "ODD"
                                ACx_INT.Parity_I = 1
                            Case "NONE"
                                ACx_INT.Parity_I = 0
                            Case Else
                                ACx_INT.Parity_I = 2        '初期値
                        End Select

                        ACx_INT.Stopbit = CmbStopbit.Text

                        ACx_INT.Timeout = CmbTimeout.Text

                        ACx_INT.Send = CmbSend.Text


                        ' The notice appears only when MainDisp.Timer1 is running; the values are
                        ' saved either way.
                        If MainDisp.Timer1.Enabled Then
                            MsgBox(My.Resources.msg021, , Nothing)      '「再起動後に有効になります」
                        End If
                    End If

                ElseIf ACx_INT.Demoflg = False Then
                    'デモチェック無しの場合
                    'サイズは軽減したが起動が遅くなるため、ＩＮＩファイルの代わりにレジストリーデータベース
                    '　を使用を採用
                    ACx_INT.Demoflg = False
                    ' Same save sequence as the checkbox branch; any change to the saved keys or
                    ' the parity mapping must be made in both copies.
                    SaveSetting(REGNAME1, REGNAME2, "Port", CmbPort.Text)
                    SaveSetting(REGNAME1, REGNAME2, "Speed", CmbSpeed.Text)
                    SaveSetting(REGNAME1, REGNAME2, "Databit", CmbDatabit.Text)
                    SaveSetting(REGNAME1, REGNAME2, "Parity", CmbParity.Text)
                    SaveSetting(REGNAME1, REGNAME2, "Stopbit", CmbStopbit.Text)
                    SaveSetting(REGNAME1, REGNAME2, "Timeout", CmbTimeout.Text)
                    SaveSetting(REGNAME1, REGNAME2, "Send", CmbSend.Text)

                    ACx_INT.CommPort = CmbPort.Text

                    ACx_INT.Speed = CmbSpeed.Text

                    ACx_INT.Databit = CmbDatabit.Text

                    ACx_INT.Parity = CmbParity.Text
                    Select Case ACx_INT.Parity
                        Case "EVEN"
                            ACx_INT.Parity_I = 2
                        Case "ODD"
                            ACx_INT.Parity_I = 1
                        Case "NONE"
                            ACx_INT.Parity_I = 0
                        Case Else
                            ACx_INT.Parity_I = 2        '初期値
                    End Select

                    ACx_INT.Stopbit = CmbStopbit.Text

                    ACx_INT.Timeout = CmbTimeout.Text

                    ACx_INT.Send = CmbSend.Text

                    If MainDisp.Timer1.Enabled Then
                        MsgBox(My.Resources.msg021, , Nothing)      '「再起動後に有効になります」
                    End If
                End If

                BtnOKFlg = True     'ボタン「OK」を押された事
                ACx_INT.StepEnd = True  'OK終了は「ステップエンド・オンライン中断」通知し、
                '必要により処理を即することが可能
            Case Else
        End Select
        ' Closing here raises FormClosing, which checks the BtnOKFlg value set above.
        Me.Close()      'フォームクローズ
    End Sub

    Private Sub SubDisp_Com_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Confirmation is asked only for a close without OK while MainDisp.Timer1 is stopped; in
        ' every other case the form closes silently.
        If Not BtnOKFlg Then
            If Not MainDisp.Timer1.Enabled Then
                Beep()
                Dim Msg1 As String = MsgBox(My.Resources.msg042, MsgBoxStyle.YesNo + MsgBoxStyle.Question, My.Resources.msg043)     '「設定は完了していませんが、終了してよろしいですか？」

                ' Yes runs End, which stops the whole application at once rather than only closing
                ' this form; No sets e.Cancel, so the dialog stays open for the user to finish.
                If Msg1 = MsgBoxResult.Yes Then
                    End
                Else
                    e.Cancel = True
                End If
            End If
        End If
    End Sub
End Class
