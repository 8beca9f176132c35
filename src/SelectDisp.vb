''' <summary>
''' Builds a single-choice dialog for setting SetNo of channel SelCh3 and writes the chosen index
''' back into SetData. On load, a Select Case on SetNo picks ItemNo (the highest option index),
''' SetNum (the resource number of option 0) and the caption text. It then creates ItemNo + 1 radio
''' buttons labelled msg(SetNum + c) and checks the one matching the stored value. Button1 stores
''' the checked index, adjusts status bits for settings 12 and 100, and recalculates dependent
''' values in demo mode for setting 21. Outside demo mode it sets CommState to 5. Button2 closes the
''' dialog without changing anything.
''' </summary>
Public Class SelectDisp
    ''' <summary>
    ''' Each button's index is the option value it writes into SetData. Load sizes the array to 44
    ''' slots, but only indexes 0 to ItemNo receive buttons.
    ''' </summary>
    Public MyRadioButtones() As RadioButton
    ''' <summary>
    ''' Holds the setting's value when the dialog opened, so Button1 can close without flagging a
    ''' change when the user keeps the same choice.
    ''' </summary>
    Dim OldChkNo As Short

    Private Sub SelectDisp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim c As Short

        ' The four SetMode tables hold parameter numbers for five groups, with a step of 8 between
        ' groups. Group c uses SetModeN(c) as its four parameters; for example, group 2 is
        ' parameters 334, 335, 337 and 338.
        Dim SetMode1(4) As Short
        SetMode1(0) = 318
        SetMode1(1) = 326
        SetMode1(2) = 334
        SetMode1(3) = 342
        SetMode1(4) = 350

        Dim SetMode2(4) As Short
        SetMode2(0) = 319
        SetMode2(1) = 327
        SetMode2(2) = 335
        SetMode2(3) = 343
        SetMode2(4) = 351

        Dim SetMode3(4) As Short
        SetMode3(0) = 321
        SetMode3(1) = 329
        SetMode3(2) = 337
        SetMode3(3) = 345
        SetMode3(4) = 353

        Dim SetMode4(4) As Short
        SetMode4(0) = 322
        SetMode4(1) = 330
        SetMode4(2) = 338
        SetMode4(3) = 346
        SetMode4(4) = 354

        ' Option c takes its text from msg(SetNum + c). For example, case 24 gives SetNum 195 and
        ' ItemNo 4, so it shows five options, msg195 to msg199.
        Dim SetNum As Short
        ' When SetNo matches no case, ItemNo keeps whatever value it already held and SetNum stays
        ' 0.
        Select Case SetNo

            Case 12
                ItemNo = 1
                ' If parameter 88 is 0, the option list depends directly on parameters 319, 321
                ' and 322. Otherwise it depends on the group the loop below selects. If none of
                ' the three patterns match (for example, when 319 is 0), SetNum stays 0.
                If (SetData(SelCh3, 88) = 0) Then
                    '2段制御'
                    If (SetData(SelCh3, 319) <> 0) And (SetData(SelCh3, 321) <> 0) And (SetData(SelCh3, 322) <> 0) Then
                        '2ポジ'
                        SetNum = 242
                    ElseIf (SetData(SelCh3, 319) <> 0) And (SetData(SelCh3, 321) = 0) And (SetData(SelCh3, 322) <> 0) Then
                        '3ポジ'
                        SetNum = 244
                    ElseIf (SetData(SelCh3, 319) <> 0) And (SetData(SelCh3, 321) = 0) And (SetData(SelCh3, 322) = 0) Then
                        '3ポジ'
                        SetNum = 244
                    End If
                Else
                    '多段制御'
                    Dim MsSet As Integer
                    Dim MrSet As Integer
                    Dim SrSet As Integer
                    Dim LrSet As Integer
                    ' Group 0 is the starting candidate.
                    MsSet = SetData(SelCh3, SetMode1(0))
                    MrSet = SetData(SelCh3, SetMode2(0))
                    SrSet = SetData(SelCh3, SetMode3(0))
                    LrSet = SetData(SelCh3, SetMode4(0))
                    ' Group c replaces the candidate when its SetMode1 value is below parameter 1
                    ' and above the current MsSet. For example, with parameter 1 = 500 and
                    ' SetMode1 values 100, 200, 600, 300, 0, group 1 is adopted, group 2 fails
                    ' (600 is not below 500), then group 3 is adopted (300 > 200). If group 0's
                    ' value is 0, the loop exits at once and group 0 is used.
                    For c = 1 To 4
                        If MsSet = 0 Then
                            Exit For
                        Else
                            If (SetData(SelCh3, 1) > SetData(SelCh3, SetMode1(c))) AndAlso (MsSet < SetData(SelCh3, SetMode1(c))) Then
                                MsSet = SetData(SelCh3, SetMode1(c))
                                MrSet = SetData(SelCh3, SetMode2(c))
                                SrSet = SetData(SelCh3, SetMode3(c))
                                LrSet = SetData(SelCh3, SetMode4(c))
                            End If
                        End If
                    Next c

                    ' Uses the same pattern-to-list mapping as the two-stage branch, applied to
                    ' the chosen group's values.
                    If (MrSet <> 0) And (SrSet <> 0) And (LrSet <> 0) Then
                        '2ポジ'
                        SetNum = 242
                    ElseIf (MrSet <> 0) And (SrSet = 0) And (LrSet <> 0) Then
                        '3ポジ'
                        SetNum = 244
                    ElseIf (MrSet <> 0) And (SrSet = 0) And (LrSet = 0) Then
                        '3ポジ'
                        SetNum = 244
                    End If
                End If
                Lbl_Type.Text = My.Resources.msg350

            Case 21
                ItemNo = 43
                SetNum = 300
                Lbl_Type.Text = My.Resources.msg351

            Case 24
                ItemNo = 4
                SetNum = 195
                Lbl_Type.Text = My.Resources.msg352

            Case 32
                ItemNo = 2
                SetNum = 246
                Lbl_Type.Text = My.Resources.msg353

            Case 37
                ItemNo = 1
                SetNum = 220
                Lbl_Type.Text = My.Resources.msg354

            ' Cases 40 to 43 differ only in their caption. Version 3 or later gives 15 options
            ' starting at msg387; older versions give 14 options starting at msg256.
            Case 40
                '上限警報元'
                If ACx_Version(SelCh3) >= 3 Then
                    ItemNo = 14
                    SetNum = 387
                Else
                    ItemNo = 13
                    SetNum = 256
                End If
                Lbl_Type.Text = My.Resources.msg355

            Case 41
                If ACx_Version(SelCh3) >= 3 Then
                    ItemNo = 14
                    SetNum = 387
                Else
                    ItemNo = 13
                    SetNum = 256
                End If
                Lbl_Type.Text = My.Resources.msg356

            Case 42
                If ACx_Version(SelCh3) >= 3 Then
                    ItemNo = 14
                    SetNum = 387
                Else
                    ItemNo = 13
                    SetNum = 256
                End If
                Lbl_Type.Text = My.Resources.msg357

            Case 43
                If ACx_Version(SelCh3) >= 3 Then
                    ItemNo = 14
                    SetNum = 387
                Else
                    ItemNo = 13
                    SetNum = 256
                End If
                Lbl_Type.Text = My.Resources.msg358

            ' Cases 44 to 48 each offer 20 options and differ only in their caption. The option
            ' list starts at msg505 when ACx15A is 1 and at msg200 otherwise.
            Case 44
                ItemNo = 19
                If ACx15A(SelCh3) = 1 Then
                    SetNum = 505
                Else
                    SetNum = 200
                End If
                Lbl_Type.Text = My.Resources.msg359

            Case 45
                ItemNo = 19
                If ACx15A(SelCh3) = 1 Then
                    SetNum = 505
                Else
                    SetNum = 200
                End If
                Lbl_Type.Text = My.Resources.msg360

            Case 46
                ItemNo = 19
                If ACx15A(SelCh3) = 1 Then
                    SetNum = 505
                Else
                    SetNum = 200
                End If
                Lbl_Type.Text = My.Resources.msg361

            Case 47
                ItemNo = 19
                If ACx15A(SelCh3) = 1 Then
                    SetNum = 505
                Else
                    SetNum = 200
                End If
                Lbl_Type.Text = My.Resources.msg362

            Case 48
                ItemNo = 19
                If ACx15A(SelCh3) = 1 Then
                    SetNum = 505
                Else
                    SetNum = 200
                End If
                Lbl_Type.Text = My.Resources.msg363

            Case 51
                ItemNo = 1
                SetNum = 222
                Lbl_Type.Text = My.Resources.msg364

            Case 54
                ItemNo = 1
                SetNum = 222
                Lbl_Type.Text = My.Resources.msg365

            Case 57
                ItemNo = 1
                SetNum = 222
                Lbl_Type.Text = My.Resources.msg366

            Case 60
                ItemNo = 1
                SetNum = 222
                Lbl_Type.Text = My.Resources.msg367

            Case 63
                ItemNo = 1
                SetNum = 222
                Lbl_Type.Text = My.Resources.msg368

            Case 64
                ItemNo = 2
                SetNum = 270
                Lbl_Type.Text = My.Resources.msg369

            Case 65
                ItemNo = 1
                SetNum = 273
                Lbl_Type.Text = My.Resources.msg370

            Case 68
                ItemNo = 1
                SetNum = 275
                Lbl_Type.Text = My.Resources.msg371

            Case 76
                ItemNo = 1
                SetNum = 277
                Lbl_Type.Text = My.Resources.msg372

            Case 77
                ItemNo = 1
                SetNum = 279
                Lbl_Type.Text = My.Resources.msg373

            Case 78
                'TYPE-K'
                ItemNo = 2
                SetNum = 281
                Lbl_Type.Text = My.Resources.msg374

            Case 80
                'DifのON/OFF'
                ItemNo = 1
                SetNum = 284
                Lbl_Type.Text = My.Resources.msg375

            Case 84
                'スロープ'
                ItemNo = 3
                SetNum = 286
                Lbl_Type.Text = My.Resources.msg376

            Case 87
                'MOΩ'
                ItemNo = 4
                SetNum = 249
                Lbl_Type.Text = My.Resources.msg377

            Case 88
                ItemNo = 1
                SetNum = 290
                Lbl_Type.Text = My.Resources.msg378

            Case 91
                ItemNo = 3
                SetNum = 292
                Lbl_Type.Text = My.Resources.msg379

            Case 92
                ItemNo = 6
                SetNum = 228
                Lbl_Type.Text = My.Resources.msg380

            Case 93
                ItemNo = 6
                SetNum = 235
                Lbl_Type.Text = My.Resources.msg381

            Case 96
                'ACL5-A15の時は拡張側の選択肢1'
                If ACx15A(SelCh3) = 1 And ACx_Version(SelCh3) >= 2 Then
                    ItemNo = 3
                    SetNum = 296
                Else
                    ItemNo = 2
                    SetNum = 296
                End If
                Lbl_Type.Text = My.Resources.msg382

            Case 99
                'DC4-20'
                ItemNo = 1
                ' Bit &H1000 of MonSTATUS2 selects both the option list and the caption.
                If (MonSTATUS2(SelCh3) And &H1000) = &H1000 Then
                    SetNum = 224
                    Lbl_Type.Text = My.Resources.msg491
                Else
                    SetNum = 226
                    Lbl_Type.Text = My.Resources.msg490
                End If

            Case 100
                'オフセット'
                ItemNo = 1
                SetNum = 254
                Lbl_Type.Text = My.Resources.msg384

            Case 102
                ItemNo = 1
                SetNum = 290
                Lbl_Type.Text = My.Resources.msg385

            Case 103
                'アラーム時継続'
                ItemNo = 1
                SetNum = 130
                Lbl_Type.Text = My.Resources.msg386

            ' Uses the same options as case 103 but a different caption.
            Case 358
                'アラーム時継続'
                ItemNo = 1
                SetNum = 130
                Lbl_Type.Text = My.Resources.msg402
        End Select

        ' 44 slots cover the largest list, case 21 with ItemNo 43.
        ReDim MyRadioButtones(43)
        ' Each option button is created, sized, labelled from resources and added to the form.
        For c = 0 To ItemNo
            MyRadioButtones(c) = New RadioButton
            MyRadioButtones(c).Height = 16
            MyRadioButtones(c).Width = 370
            MyRadioButtones(c).Name = "MyRadioButton" & c.ToString

            Dim MyString As System.Resources.ResourceManager
            MyString = My.Resources.ResourceManager
            ' The resource name is "msg" followed by the number. For example, SetNum 300 with c =
            ' 5 reads "msg305". The text is also kept in LoadResString(c).
            LoadResString(c) = MyString.GetString("msg" & CShort(SetNum + c))

            MyRadioButtones(c).Text = LoadResString(c)
            MyString = Nothing
            Controls.Add(MyRadioButtones(c))
            ' Options 0 to 21 fill a left column at x 16, with rows 22 pixels apart starting at y
            ' 40. Later options restart at the top of a second column at x 406; for example, c =
            ' 25 sits at y 106.
            If c < 22 Then
                MyRadioButtones(c).Left = 16
                MyRadioButtones(c).Top = (c * 22) + 40
            Else
                MyRadioButtones(c).Top = ((c - 22) * 22) + 40
                MyRadioButtones(c).Left = 406
            End If
        Next c

        'ACL_A15拡張対応。
        MyRadioButtones(CShort(SetData(SelCh3, SetNo))).Checked = True
        ' The stored value was used as the index of the button to pre-check. It is also kept here
        ' for the change test in Button1.
        OldChkNo = CShort(SetData(SelCh3, SetNo))

    End Sub

    ''' <summary>
    ''' Commits the selection. Only a changed value leads on to status updates, the change flag and
    ''' the send request.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim c As Short

        ' The buttons share one container, so at most one is checked. Its index is written
        ' immediately, and if it equals the value at load the dialog closes without further work.
        For c = 0 To ItemNo
            If MyRadioButtones(c).Checked = True Then
                SetData(SelCh3, SetNo) = c
                ' 設定値不変時は処理を行わない'
                If OldChkNo = SetData(SelCh3, SetNo) Then
                    Close()
                    Exit Sub
                End If
            End If
        Next

        Select Case SetNo
            Case 12

                ' A value of 0 clears ATflg and bit &H2000 of MonSTATUS1 (mask &HDFFF). Any other
                ' value sets that bit.
                If SetData(SelCh3, 12) = 0 Then
                    '再生手動'
                    ATflg(SelCh3) = False
                    MonSTATUS1(SelCh3) = MonSTATUS1(SelCh3) And &HDFFFS
                Else
                    '手動時のAT状態を記録'
                    MonSTATUS1(SelCh3) = MonSTATUS1(SelCh3) Or &H2000S
                End If

            Case 100
                ' Does the same for bit &H800 of MonSTATUS2, using mask &HF7FF to clear it.
                If SetData(SelCh3, 100) = 0 Then
                    '再生手動'
                    MonSTATUS2(SelCh3) = MonSTATUS2(SelCh3) And &HF7FFS
                Else
                    '手動時のAT状態を記録'
                    MonSTATUS2(SelCh3) = MonSTATUS2(SelCh3) Or &H800S
                End If
        End Select

        ' In demo mode, a change to setting 21 recalculates its dependent parameters here, because
        ' nothing is sent.
        If Demoflg = True Then
            If SetNo = 21 Then
                ' Called before High_lim and Low_lim are read, since they are copied into
                ' parameters 22 and 23 right after.
                Call Limitchk_sensor()
                SetData(SelCh3, 22) = High_lim
                SetData(SelCh3, 23) = Low_lim
                ' Codes 34 to 43 set parameter 3 to 25 and take DecimalPoint from parameter 24,
                ' capped at 4 (for example, 7 gives 4). The twelve listed codes use 1 decimal and
                ' 100; all other codes use 0 decimals and 10.
                Select Case SetData(SelCh3, 21)
                    Case 34 To 43
                        '温度入力'
                        Setdecmflg = True
                        SetData(SelCh3, 3) = 25
                        Select Case SetData(SelCh3, 24)
                            Case 0
                                DecimalPoint = 0
                            Case 1
                                DecimalPoint = 1
                            Case 2
                                DecimalPoint = 2
                            Case 3
                                DecimalPoint = 3
                            Case Else
                                DecimalPoint = 4
                        End Select
                    Case 1, 7, 11, 12, 15, 16, 18, 24, 28, 29, 32, 33
                        ''電流入力のとき'
                        Setdecmflg = True
                        DecimalPoint = 1
                        SetData(SelCh3, 3) = 100    ' 10sec'
                    Case Else
                        Setdecmflg = False
                        DecimalPoint = 0
                        SetData(SelCh3, 3) = 10     ' 1sec'
                End Select
                ' Values 0 and 1 copy the new limits into parameters 85 and 86. Value 2 fixes them
                ' at 1050 and -50 and forces DecimalPoint to 1, overriding the choice above. Any
                ' other value leaves 85 and 86 unchanged.
                Select Case SetData(SelCh3, 84)
                    Case 0 To 1
                        SetData(SelCh3, 85) = High_lim
                        SetData(SelCh3, 86) = Low_lim
                    Case 2
                        SetData(SelCh3, 85) = 1050
                        SetData(SelCh3, 86) = -50
                        DecimalPoint = 1
                End Select

                ''' イージーセットアップ解除時に制御モードがONのままとなる為処理を追加'''
                SetData(SelCh3, 89) = 0
                SetData(SelCh3, 90) = 0
                SetData(SelCh3, 1) = 0
                MonSV(SelCh3) = 0
                SetData(SelCh3, 2) = 0
                SetData(SelCh3, 4) = 0
                SetData(SelCh3, 5) = 0
                SetData(SelCh3, 6) = 0
                SetData(SelCh3, 7) = 0
                SetData(SelCh3, 8) = 0
                SetData(SelCh3, 9) = 0
                SetData(SelCh3, 10) = 0
                SetData(SelCh3, 11) = 0
                SetData(SelCh3, 19) = 0
            End If
        End If

        ' Records which channel was changed.
        SetDevNo = SelCh3

        ' The change is flagged in demo mode too, even though only non-demo mode requests a send.
        datachangeflg = True
        'デモモードでない場合のみ送信処理を行う。'
        If Not Demoflg Then CommState = 5
        Close()
    End Sub

    ''' <summary>
    ''' Closes without writing anything, so SetData keeps its value from before the dialog opened.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Close()
    End Sub

End Class
