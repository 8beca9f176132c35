''' <summary>
''' Lets the user choose a display colour for each of sixteen event categories and saves the
''' choices. On load, each category button shows its current colour from the shared co1 to co16
''' values. Clicking a button opens a colour dialog; on OK, the pick is kept both on the button and
''' as a Win32 integer in the matching shared EVTColor_ value. OK writes the sixteen integers to
''' ACDRColor.txt unless Demoflg is set, then rebuilds co1 to co16 from them, so the next load shows
''' the new colours. Cancel only closes the form.
''' </summary>
Public Class SubDisp_EVTColor

    ''' <summary>
    ''' Index n of co1..co16 maps to the nth button here. The same order is used by the file writes
    ''' and by the rebuild in MyBtn_Click, so the three lists must stay in step.
    ''' </summary>
    Private Sub SubDisp_EVTColor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BtnUP.BackColor = co1
        BtnDOWN.BackColor = co2
        BtnEI1.BackColor = co3
        BtnEI2.BackColor = co4
        BtnEI3.BackColor = co5
        BtnEI4.BackColor = co6
        BtnEVT1.BackColor = co7
        BtnEVT2.BackColor = co8
        BtnEVT3.BackColor = co9
        BtnEVT4.BackColor = co10
        BtnEVT5.BackColor = co11
        BtnAT.BackColor = co12
        BtnOUT1.BackColor = co13
        BtnOUT2.BackColor = co14
        BtnComErr.BackColor = co15
        BtnWAIT.BackColor = co16

    End Sub

    ''' <summary>
    ''' One handler serves all sixteen colour buttons. Select Case True picks the branch whose
    ''' button is the sender, by reference identity, and the first match wins. Every branch does the
    ''' same work on its own button and its own EVTColor_ value.
    ''' </summary>
    Private Sub EVTColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUP.Click, BtnEI1.Click, BtnEI2.Click, BtnEI3.Click, BtnEI4.Click, BtnEVT1.Click, BtnEVT2.Click, BtnEVT3.Click, BtnEVT4.Click, BtnEVT5.Click, BtnAT.Click, BtnOUT1.Click, BtnOUT2.Click, BtnComErr.Click, BtnWAIT.Click, BtnDOWN.Click

        ' A new dialog is made on every click and is not preset to the button's colour, so it
        ' opens on its default selection.
        Dim dlg As New ColorDialog

        Select Case True
            Case sender Is BtnUP
                With dlg
                    '[ユーザー設定カラー]の表示を許可する場合はTrue、許可しない場合はFalse
                    .AllowFullOpen = True
                    ' Only OK changes anything. On Cancel the button and its EVTColor_ value keep
                    ' their colours.
                    If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                        BtnUP.BackColor = dlg.Color
                        ' ToWin32 gives the COLORREF layout, 0x00BBGGRR, so pure red (R=255, G=0,
                        ' B=0) is stored as 255. Pure blue is stored as 16711680.
                        EVTColor_UP = System.Drawing.ColorTranslator.ToWin32(dlg.Color)
                    End If
                End With
            Case sender Is BtnDOWN
                With dlg
                    '[ユーザー設定カラー]の表示を許可する場合はTrue、許可しない場合はFalse
                    .AllowFullOpen = True
                    If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                        BtnDOWN.BackColor = dlg.Color
                        EVTColor_DOWN = System.Drawing.ColorTranslator.ToWin32(dlg.Color)
                    End If
                End With

            Case sender Is BtnEI1
                With dlg
                    '[ユーザー設定カラー]の表示を許可する場合はTrue、許可しない場合はFalse
                    .AllowFullOpen = True
                    If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                        BtnEI1.BackColor = dlg.Color
                        EVTColor_EI1 = System.Drawing.ColorTranslator.ToWin32(dlg.Color)
                    End If
                End With
            Case sender Is BtnEI2
                With dlg
                    '[ユーザー設定カラー]の表示を許可する場合はTrue、許可しない場合はFalse
                    .AllowFullOpen = True
                    If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                        BtnEI2.BackColor = dlg.Color
                        EVTColor_EI2 = System.Drawing.ColorTranslator.ToWin32(dlg.Color)
                    End If
                End With
            Case sender Is BtnEI3
                With dlg
                    '[ユーザー設定カラー]の表示を許可する場合はTrue、許可しない場合はFalse
                    .AllowFullOpen = True
                    If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                        BtnEI3.BackColor = dlg.Color
                        EVTColor_EI3 = System.Drawing.ColorTranslator.ToWin32(dlg.Color)
                    End If
                End With
            Case sender Is BtnEI4
                With dlg
                    '[ユーザー設定カラー]の表示を許可する場合はTrue、許可しない場合はFalse
                    .AllowFullOpen = True
                    If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                        BtnEI4.BackColor = dlg.Color
                        EVTColor_EI4 = System.Drawing.ColorTranslator.ToWin32(dlg.Color)
                    End If
                End With

            Case sender Is BtnEVT1
                With dlg
                    '[ユーザー設定カラー]の表示を許可する場合はTrue、許可しない場合はFalse
                    .AllowFullOpen = True
                    If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                        BtnEVT1.BackColor = dlg.Color
                        EVTColor_EVT1 = System.Drawing.ColorTranslator.ToWin32(dlg.Color)
                    End If
                End With
            Case sender Is BtnEVT2
                With dlg
                    '[ユーザー設定カラー]の表示を許可する場合はTrue、許可しない場合はFalse
                    .AllowFullOpen = True
                    If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                        BtnEVT2.BackColor = dlg.Color
                        EVTColor_EVT2 = System.Drawing.ColorTranslator.ToWin32(dlg.Color)
                    End If
                End With
            Case sender Is BtnEVT3
                With dlg
                    '[ユーザー設定カラー]の表示を許可する場合はTrue、許可しない場合はFalse
                    .AllowFullOpen = True
                    If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                        BtnEVT3.BackColor = dlg.Color
                        EVTColor_EVT3 = System.Drawing.ColorTranslator.ToWin32(dlg.Color)
                    End If
                End With
            Case sender Is BtnEVT4
                With dlg
                    '[ユーザー設定カラー]の表示を許可する場合はTrue、許可しない場合はFalse
                    .AllowFullOpen = True
                    If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                        BtnEVT4.BackColor = dlg.Color
                        EVTColor_EVT4 = System.Drawing.ColorTranslator.ToWin32(dlg.Color)
                    End If
                End With
            Case sender Is BtnEVT5
                With dlg
                    '[ユーザー設定カラー]の表示を許可する場合はTrue、許可しない場合はFalse
                    .AllowFullOpen = True
                    If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                        BtnEVT5.BackColor = dlg.Color
                        EVTColor_EVT5 = System.Drawing.ColorTranslator.ToWin32(dlg.Color)
                    End If
                End With

            Case sender Is BtnAT
                With dlg
                    '[ユーザー設定カラー]の表示を許可する場合はTrue、許可しない場合はFalse
                    .AllowFullOpen = True
                    If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                        BtnAT.BackColor = dlg.Color
                        EVTColor_AT = System.Drawing.ColorTranslator.ToWin32(dlg.Color)
                    End If
                End With

            Case sender Is BtnOUT1
                With dlg
                    '[ユーザー設定カラー]の表示を許可する場合はTrue、許可しない場合はFalse
                    .AllowFullOpen = True
                    If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                        BtnOUT1.BackColor = dlg.Color
                        EVTColor_OUT1 = System.Drawing.ColorTranslator.ToWin32(dlg.Color)
                    End If
                End With
            Case sender Is BtnOUT2
                With dlg
                    '[ユーザー設定カラー]の表示を許可する場合はTrue、許可しない場合はFalse
                    .AllowFullOpen = True
                    If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                        BtnOUT2.BackColor = dlg.Color
                        EVTColor_OUT2 = System.Drawing.ColorTranslator.ToWin32(dlg.Color)
                    End If
                End With

            Case sender Is BtnComErr
                With dlg
                    '[ユーザー設定カラー]の表示を許可する場合はTrue、許可しない場合はFalse
                    .AllowFullOpen = True
                    If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                        BtnComErr.BackColor = dlg.Color
                        EVTColor_ComErr = System.Drawing.ColorTranslator.ToWin32(dlg.Color)
                    End If
                End With
            Case sender Is BtnWAIT
                With dlg
                    '[ユーザー設定カラー]の表示を許可する場合はTrue、許可しない場合はFalse
                    .AllowFullOpen = True
                    If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                        BtnWAIT.BackColor = dlg.Color
                        EVTColor_WAIT = System.Drawing.ColorTranslator.ToWin32(dlg.Color)
                    End If
                End With
        End Select

    End Sub

    ''' <summary>
    ''' BtnOK and BtnCancel share this handler. Only the OK path writes the file and refreshes
    ''' co1..co16; both paths close the form. EVTColor_ values already changed by picks in this
    ''' session are not restored here on Cancel.
    ''' </summary>
    Private Sub MyBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click, BtnCancel.Click
        Dim myFilenum As Integer
        Dim myAtt As FileAttribute
        Dim myAttNow As FileAttribute

        If sender Is BtnOK Then

            ' In demo mode no file is written. The co refresh below still runs, so new colours
            ' last for the current session only.
            If Demoflg = False Then

                ' Each save ends by marking the file read-only. Its attributes are reset here
                ' before it is reopened for output.
                If System.IO.File.Exists("ACDRColor.txt") Then
                    myAtt = myAttNow And Not FileAttribute.ReadOnly
                    System.IO.File.SetAttributes("ACDRColor.txt", myAtt)
                End If

                'ファイルオープン
                myFilenum = FreeFile()
                ' Output mode creates the file or empties an existing one. The bare file name
                ' resolves against the process's current directory, not the executable's folder.
                FileOpen(myFilenum, "ACDRColor.txt", OpenMode.Output)

                With Me
                    ' The sixteen integers are written in a fixed order in the Visual Basic
                    ' sequential-file format, comma-delimited. Whatever reads this file must take
                    ' them back in this same order: UP, DOWN, EI1 to EI4, EVT1 to EVT5, AT, OUT1,
                    ' OUT2, ComErr, WAIT.
                    Write(myFilenum, EVTColor_UP)
                    Write(myFilenum, EVTColor_DOWN)
                    Write(myFilenum, EVTColor_EI1)
                    Write(myFilenum, EVTColor_EI2)
                    Write(myFilenum, EVTColor_EI3)
                    Write(myFilenum, EVTColor_EI4)
                    Write(myFilenum, EVTColor_EVT1)
                    Write(myFilenum, EVTColor_EVT2)
                    Write(myFilenum, EVTColor_EVT3)
                    Write(myFilenum, EVTColor_EVT4)
                    Write(myFilenum, EVTColor_EVT5)
                    Write(myFilenum, EVTColor_AT)
                    Write(myFilenum, EVTColor_OUT1)
                    Write(myFilenum, EVTColor_OUT2)
                    Write(myFilenum, EVTColor_ComErr)
                    Write(myFilenum, EVTColor_WAIT)
                End With

                ' The file is closed before its attributes are changed. It stays open under the
                ' file number until this call.
                FileClose(myFilenum)


                ' This sets ReadOnly as the file's only attribute, replacing whatever it had. The
                ' next save clears it again before writing.
                System.IO.File.SetAttributes("ACDRColor.txt", IO.FileAttributes.ReadOnly)

            End If

            ' FromWin32 reverses the stored integer; 255 becomes red again. Refreshing co1..co16
            ' here is what makes the Load handler show the saved colours the next time the form
            ' opens.
            co1 = System.Drawing.ColorTranslator.FromWin32(EVTColor_UP)
            co2 = System.Drawing.ColorTranslator.FromWin32(EVTColor_DOWN)
            co3 = System.Drawing.ColorTranslator.FromWin32(EVTColor_EI1)
            co4 = System.Drawing.ColorTranslator.FromWin32(EVTColor_EI2)
            co5 = System.Drawing.ColorTranslator.FromWin32(EVTColor_EI3)
            co6 = System.Drawing.ColorTranslator.FromWin32(EVTColor_EI4)
            co7 = System.Drawing.ColorTranslator.FromWin32(EVTColor_EVT1)
            co8 = System.Drawing.ColorTranslator.FromWin32(EVTColor_EVT2)
            co9 = System.Drawing.ColorTranslator.FromWin32(EVTColor_EVT3)
            co10 = System.Drawing.ColorTranslator.FromWin32(EVTColor_EVT4)
            co11 = System.Drawing.ColorTranslator.FromWin32(EVTColor_EVT5)
            co12 = System.Drawing.ColorTranslator.FromWin32(EVTColor_AT)
            co13 = System.Drawing.ColorTranslator.FromWin32(EVTColor_OUT1)
            co14 = System.Drawing.ColorTranslator.FromWin32(EVTColor_OUT2)
            co15 = System.Drawing.ColorTranslator.FromWin32(EVTColor_ComErr)
            co16 = System.Drawing.ColorTranslator.FromWin32(EVTColor_WAIT)

        End If
        ' Both OK and Cancel end here.
        Me.Close()
    End Sub

End Class
