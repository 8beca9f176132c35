''' <summary>
''' Changes the password held in ACxPass. OK succeeds only when the current entry equals ACxPass and
''' both new entries match. The new value is then written to the registry unless Demoflg is set, and
''' ACxPass is updated either way. On load, the current-password field is hidden when ACxPass is
''' empty.
''' </summary>
Public Class SubDisp_PassChg

    '------------------------------------------------------------------------
    '   ボタン操作処理
    '------------------------------------------------------------------------
    Private Sub MyBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click, BtnCancel.Click

        If sender Is BtnOK Then
            'OK時
            If ACxPass = TxtPass.Text And TxtNewpass1.Text = TxtNewpass2.Text Then
                '正しいパスワードの場合
                '新パスワードをレジストリに登録
                If Demoflg = False Then
                    ' SaveSetting stores the value as key "Password" under the REGNAME1/REGNAME2
                    ' section; in demo mode this is skipped and the change is not persisted.
                    SaveSetting(REGNAME1, REGNAME2, "Password", TxtNewpass1.Text)
                End If
                ACxPass = TxtNewpass1.Text

                Me.Close()
            Else
                'パスワードが異なる場合
                MsgBox(My.Resources.msg025, MsgBoxStyle.Exclamation, My.Resources.msg007)
                ' All three fields are cleared on either failure, whether the current password or
                ' the new pair mismatched.
                TxtPass.Text = ""
                TxtNewpass1.Text = ""
                TxtNewpass2.Text = ""
            End If
        Else
            'キャンセル時
            Me.Close()
        End If


    End Sub

    '------------------------------------------------------------------------
    '   その他イベント処理
    '------------------------------------------------------------------------
    Private Sub SubDisp_PassChg_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        '初期化
        TxtPass.PasswordChar = "*"
        TxtNewpass1.PasswordChar = "*"
        TxtNewpass2.PasswordChar = "*"

        ' With no password set, the hidden TxtPass stays empty, so "" = "" passes in MyBtn_Click
        ' and only the new pair must match; empty new entries also pass, leaving ACxPass "" again.
        If ACxPass = "" Then
            '未設定の場合、変更なし
            TxtPass.Text = ""
            Label1.Visible = False
            TxtPass.Visible = False
        End If
    End Sub

End Class
