''' <summary>
''' Asked at a later start: take the previous unit list (Devicechk.dat) or make a new setup.
''' </summary>
Public Class StartSelect
    Private BtnFlg As Boolean

    Private Sub MyBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrevious.Click, BtnNew.Click
        StartSelectflg = sender Is BtnPrevious
        BtnFlg = True
        StepEnd = True
        Me.Close()
    End Sub

    Private Sub StartSelect_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If BtnFlg = False Then
            Beep()
            If MsgBox(My.Resources.msg042, MsgBoxStyle.Question + MsgBoxStyle.YesNo, My.Resources.msg043) = vbYes Then
                End
            Else
                e.Cancel = True
            End If
        End If
    End Sub
End Class
