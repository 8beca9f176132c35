''' <summary>
''' Gates access to the settings form behind the password held in ACxPass. Clicking OK or pressing
''' Enter in the text box compares the typed text with ACxPass. On a match, SubDisp_Set.CHParaSet
''' runs, the settings form is shown and this form closes. Otherwise a warning appears. Cancel only
''' closes the form.
''' </summary>
Public Class SubDisp_Pass

    '------------------------------------------------------------------------
    '   ボタン操作処理
    '------------------------------------------------------------------------
    Private Sub MyBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click, BtnCancel.Click

        If sender Is BtnOK Then
            'OK時
            If ACxPass = TxtPass.Text Then
                '正しいパスワードの場合
                SubDisp_Set.CHParaSet()
                SubDisp_Set.Show()
                Me.Close()
            Else
                'パスワードが異なる場合
                MsgBox(My.Resources.msg026, MsgBoxStyle.Exclamation, My.Resources.msg007)
                ' Clearing the entry after a mismatch keeps the form open for another attempt.
                TxtPass.Text = ""
            End If
        Else
            'キャンセル時
            Me.Close()
        End If


    End Sub

    '------------------------------------------------------------------------
    '   その他イベント処理
    '------------------------------------------------------------------------
    Private Sub SubDisp_Pass_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        '初期化
        TxtPass.PasswordChar = "*"
    End Sub

    Private Sub TxtPass_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtPass.KeyPress
        ' ChrW(13) is the carriage return sent by Enter, so Enter repeats the OK branch of
        ' MyBtn_Click; other keys pass through unchanged.
        If e.KeyChar = ChrW(13) Then
            If ACxPass = TxtPass.Text Then
                '正しいパスワードの場合
                SubDisp_Set.CHParaSet()
                SubDisp_Set.Show()
                Me.Close()
            Else
                'パスワードが異なる場合
                MsgBox(My.Resources.msg026, MsgBoxStyle.Exclamation, My.Resources.msg007)
                TxtPass.Text = ""
            End If
        End If
    End Sub

End Class
