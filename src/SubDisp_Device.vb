''' <summary>
''' A dialog that lets the user switch devices 0–94 on or off through a grid of check boxes built at
''' load time from the shared Devicechk array. OK writes the choices back into Devicechk and clears
''' the PV/SV/MV/MV2 flags of unchecked devices. When MainDisp.Timer1 is running, it also reads
''' newly enabled devices while ReadDisp is shown and MainDisp and SubDisp_Set are disabled, blanks
''' grid rows of dropped devices, and rebuilds the device combo boxes. BtnOKFlg, set only on OK,
''' tells the closing handler whether to prompt before ending the application.
''' </summary>
Public Class SubDisp_Device
    ''' <summary>
    ''' Set to True only at the end of the OK path; FormClosing reads it to skip the exit prompt.
    ''' </summary>
    Dim BtnOKFlg As Boolean

    ''' <summary>
    ''' Box k mirrors Devicechk(k), so the index must match the device number in every loop below.
    ''' </summary>
    Dim MyCheckBoxes() As CheckBox

    Private Sub SubDispDevice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        REM チェックボックス作成
        ReDim MyCheckBoxes(94)

        For k As Integer = 0 To 94
            MyCheckBoxes(k) = New CheckBox
            MyCheckBoxes(k).Height = 20
            MyCheckBoxes(k).Width = 40
            MyCheckBoxes(k).Name = "MyCheckBox" & k.ToString
            ' The "00" format gives two-digit captions, e.g. device 7 shows as "07".
            MyCheckBoxes(k).Text = Format(k, "00")
            Dim col As Integer
            Dim row As Integer
            Dim len_k As Integer
            Dim str_col As String
            MyCheckBoxes(k).Left = 10
            MyCheckBoxes(k).Top = k * 22 + 10
            ' For two-digit k, the last digit picks the row and the leading digits pick the
            ' column. For example, k=37 gives Top=7*22+10=164 and Left=3*45+10=145. Single-digit k
            ' keeps Left=10 and Top=k*22+10, which is the same column-0 placement.
            str_col = Str(k)
            str_col = str_col.Trim()
            len_k = str_col.Length
            If len_k <> 1 Then
                col = CInt(Microsoft.VisualBasic.Right(str_col, 1))
                MyCheckBoxes(k).Top = col * 22 + 10
                row = CInt(Microsoft.VisualBasic.Left(str_col, len_k - 1))
                MyCheckBoxes(k).Left = row * 45 + 10
            End If
            Me.Controls.Add(MyCheckBoxes(k))
            ' Any nonzero value checks the box, whether 1 or the demo value 2.
            If Devicechk(k) <> 0 Then
                MyCheckBoxes(k).Checked = True
            Else
                MyCheckBoxes(k).Checked = False
            End If
        Next

        ' The cancel button caption depends on whether MainDisp.Timer1 is running.
        If MainDisp.Timer1.Enabled = True Then
            BtnCancel.Text = My.Resources.msg493
        Else
            BtnCancel.Text = My.Resources.msg043
        End If

    End Sub

    Private Sub MyBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnOK.Click, BtnCancel.Click
        Dim TabNo As Integer
        Dim Change_Dev2Flg As Boolean
        Dim ReReadCnt As Integer
        Dim LoopCnt As Integer
        Dim DevPos As Integer
        Dim DevReadCnt As Integer
        ' Snapshot of Devicechk before the edit, so the passes below act only on devices whose
        ' state changed.
        Dim devchk_org(95) As Short

        TabNo = 0
        Change_Dev2Flg = False
        ' Only OK changes shared state. Cancel falls through to Me.Close with BtnOKFlg still
        ' False.
        If sender Is BtnOK Then
            For i As Integer = 0 To 94

                devchk_org(i) = Devicechk(i)

                ' A checked device gets 2 in demo mode and 1 otherwise, and its tabNo2Flg is set.
                If MyCheckBoxes(i).Checked = True Then
                    If Demoflg = True Then
                        Devicechk(i) = 2
                    Else
                        Devicechk(i) = 1
                    End If

                    tabNo2Flg(i) = True
                Else
                    Devicechk(i) = 0
                    PVCheck(i) = 0
                    SVCheck(i) = 0
                    MVCheck(i) = 0
                    MV2Check(i) = 0
                End If
            Next
            If MainDisp.Timer1.Enabled = True Then
                ' The first pass only counts newly enabled devices, so ReReadCnt holds the final
                ' total before Setdata_read is called in the second pass.
                For LoopCnt = 0 To 94

                    REM Read画面に表示する。
                    If Devicechk(LoopCnt) <> devchk_org(LoopCnt) Then
                        If Devicechk(LoopCnt) = 1 Or Devicechk(LoopCnt) = 2 Then
                            ReReadCnt = ReReadCnt + 1
                            Change_Dev2Flg = True
                        Else
                            ' Grid rows are shared modulo 20. Removing device 25 blanks row 5, the
                            ' same row used by devices 5, 45, 65 and 85. Cells 0–4 are emptied and
                            ' cells 0–18 are reset to a white background.
                            DevPos = LoopCnt Mod 20
                            With MainDisp.DataGridView1
                                .Rows(DevPos).Cells(0).Value = ""
                                .Rows(DevPos).Cells(1).Value = ""
                                .Rows(DevPos).Cells(2).Value = ""
                                .Rows(DevPos).Cells(3).Value = ""
                                .Rows(DevPos).Cells(4).Value = ""
                                For StCol As Integer = 0 To 18
                                    .Rows(DevPos).Cells(StCol).Style.BackColor = Color.White
                                Next
                            End With
                        End If
                    End If
                Next
                ' The two forms stay disabled while reading and are re-enabled, with ReadDisp
                ' closed, after the combo boxes are rebuilt.
                If Change_Dev2Flg = True Then
                    Me.Hide()
                    ReadState = 0
                    ReadDisp.Show()
                    ReadDisp.Refresh()
                    MainDisp.Enabled = False REM どこからでも呼び出されるため
                    SubDisp_Set.Enabled = False
                End If
                MainDisp.SelectDispItem()

                ' Setdata_read receives the device index, the total ReReadCnt and the zero-based
                ' position DevReadCnt. For example, with three new devices, it is called with
                ' positions 0, 1 and 2.
                For LoopCnt = 0 To 94

                    If Devicechk(LoopCnt) <> devchk_org(LoopCnt) Then
                        If Devicechk(LoopCnt) = 1 Or Devicechk(LoopCnt) = 2 Then
                            Setdata_read(LoopCnt, ReReadCnt, DevReadCnt)
                            FirstData(LoopCnt) = 1
                            DevReadCnt = DevReadCnt + 1
                        ElseIf Devicechk(LoopCnt) = -1 Then
                            MainDisp.ReadPara(LoopCnt, 0)
                        Else
                            DevPos = LoopCnt Mod 20
                            With MainDisp.DataGridView1
                                .Rows(DevPos).Cells(0).Value = ""
                                .Rows(DevPos).Cells(1).Value = ""
                                .Rows(DevPos).Cells(2).Value = ""
                                .Rows(DevPos).Cells(3).Value = ""
                                .Rows(DevPos).Cells(4).Value = ""
                                For StCol As Integer = 0 To 18
                                    .Rows(DevPos).Cells(StCol).Style.BackColor = Color.White
                                Next
                            End With
                        End If
                    End If
                Next
            End If
            ' The three combo lists are rebuilt in ascending device order from Chname. The first
            ' item added selects index 0 if nothing is selected. TabNo counts the enabled devices.
            If MainDisp.Timer1.Enabled = True Then
                With MainDisp
                    .CmbCH.Items.Clear()
                    .CmbCH2.Items.Clear()
                    SubDisp_Set.CmbCH.Items.Clear()
                    For LoopCnt = 0 To 94
                        If Devicechk(LoopCnt) <> 0 Then
                            TabNo = TabNo + 1

                            .CmbCH.Items.Add(Chname(LoopCnt))
                            If .CmbCH.SelectedIndex = -1 Then
                                .CmbCH.SelectedIndex = 0
                            End If

                            .CmbCH2.Items.Add(Chname(LoopCnt))
                            If .CmbCH2.SelectedIndex = -1 Then
                                .CmbCH2.SelectedIndex = 0
                            End If

                            SubDisp_Set.CmbCH.Items.Add(Chname(LoopCnt))
                            If SubDisp_Set.CmbCH.SelectedIndex = -1 Then
                                SubDisp_Set.CmbCH.SelectedIndex = 0
                            End If
                        End If
                    Next

                    ' If no device is enabled, the channel labels, combos, GroupBox2 and
                    ' TabControl3–5 are hidden. Otherwise everything except TabControl4 and
                    ' TabControl5 is shown.
                    If TabNo <> 0 Then
                        .Label1.Visible = True
                        .Label12.Visible = True
                        SubDisp_Set.Label1.Visible = True
                        .CmbCH.Visible = True
                        .CmbCH2.Visible = True
                        SubDisp_Set.CmbCH.Visible = True
                        .GroupBox2.Visible = True
                        .TabControl3.Visible = True
                    Else
                        .Label1.Visible = False
                        .Label12.Visible = False
                        .CmbCH.Visible = False
                        .CmbCH2.Visible = False
                        SubDisp_Set.Label1.Visible = False
                        SubDisp_Set.CmbCH.Visible = False
                        .GroupBox2.Visible = False
                        .TabControl3.Visible = False
                        .TabControl4.Visible = False
                        .TabControl5.Visible = False
                    End If

                End With
            End If
            If Change_Dev2Flg = True Then
                MainDisp.Enabled = True
                SubDisp_Set.Enabled = True
                ReadDisp.Close()
            End If
            ' These shared flags tell other code that the device set was changed and confirmed.
            datachangeflg = True
            BtnOKFlg = True
            StepEnd = True
        End If
        ' Both buttons close the form, which triggers FormClosing.
        Me.Close()
    End Sub

    Private Sub SubDisp_Device_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Dim MsgRtn As String

        ' The prompt appears only when OK was not pressed and MainDisp.Timer1 is stopped. While
        ' the timer runs, the form closes without asking.
        If BtnOKFlg = False Then
            If MainDisp.Timer1.Enabled = False Then
                Beep()

                MsgRtn = MsgBox(My.Resources.msg042, MsgBoxStyle.Question + MsgBoxStyle.YesNo, My.Resources.msg043)

                ' Yes ends the whole application with End. No cancels the close, so the dialog
                ' stays open.
                If MsgRtn = vbYes Then
                    End
                Else
                    e.Cancel = True
                End If
            End If
        End If
    End Sub
End Class
