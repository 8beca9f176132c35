''' <summary>
''' Fills Label1 with a fixed message on load and fills Label3 with a message chosen by the shared
''' ReadState value.
''' </summary>
Public Class ReadDisp

    Private Sub ReadDisp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = My.Resources.msg022
        Select Case ReadState
            '読込実行'
            Case 3
                Label3.Text = My.Resources.msg039
            Case 2
                '読込待ち'
                Label3.Text = My.Resources.msg038
            Case 1
                '読込中'
                Label3.Text = My.Resources.msg037
            ' Any ReadState other than 1, 2 or 3, including 0 or a negative value, shows this
            ' message.
            Case Else
                'COMM準備中'
                Label3.Text = My.Resources.msg023
        End Select
    End Sub
End Class
