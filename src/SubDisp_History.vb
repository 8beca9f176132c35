' Shows the alarm history grid, with one column per channel 0 to 3, and prints it or clears it.
' Clearing blanks the shared ACx_INT.AlarmHistory entries up to ALMCnt, copies those blanks into
' the grid, zeroes ALMCnt and sets a new timestamped history file name.
Option Explicit On
Imports ShinkoComm_V100
Imports System.Drawing.Printing

Public Class SubDisp_History

    Private Sub SubDisp_History_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataGridView1.RowHeadersVisible = False
        For Each Column As DataGridViewColumn In DataGridView1.Columns 'ソート禁止
            Column.SortMode = DataGridViewColumnSortMode.NotSortable
        Next
    End Sub

    'メニューから印刷
    Private Sub PrintPToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPToolStripMenuItem.Click
        Dim PrintName As String
        Dim PresetPrint As PrinterSettings
        PresetPrint = New PrinterSettings
        ' A new PrinterSettings is assigned on each print, so the dialog starts from the default
        ' printer.
        PrintDialog1.PrinterSettings = PresetPrint 'プリンタ設定をダイアログに反映
        PrintDialog1.AllowSelection = True         '部分印刷可に設定
        Dim dialogResult As DialogResult = PrintDialog1.ShowDialog '印刷ダイアログを表示してプリンタが選択されたときの処理
        If dialogResult = DialogResult.OK Then
            PrintName = PrintDialog1.PrinterSettings.PrinterName     '印刷対象プリンタ名を取得
            PrintForm1.PrinterSettings.PrinterName = PrintName       '選択した印刷先を指定
            ' The two-second wait runs after a printer is chosen and before printing.
            MainDisp.WaitTime_2s() '印刷スプール待ち時間

            PrintForm1.PrinterSettings.DefaultPageSettings.Landscape = True '印刷の向きを横向きに設定

            PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly) 'PrintForm機能で印刷実行
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        AlarmClear()
    End Sub

    Public Sub AlarmClear()

        Dim ch_n As Integer
        Dim p_n As Integer

        ' Caps ALMCnt at 300, so each loop covers at most rows 0 to 300; the grid must hold at
        ' least ALMCnt+1 rows or Rows(p_n) throws.
        If ALMCnt > 300 Then
            ALMCnt = 300
        End If

        For ch_n = 0 To 3
            ' The upper bound is inclusive, so ALMCnt 5 blanks six rows, 0 to 5.
            For p_n = 0 To ALMCnt '履歴クリア
                ACx_INT.AlarmHistory(ch_n, p_n) = ""
            Next p_n
        Next ch_n

        With DataGridView1
            For ch_n = 0 To 3
                For p_n = 0 To ALMCnt '履歴表示更新
                    .Rows(p_n).Cells(ch_n).Value = ACx_INT.AlarmHistory(ch_n, p_n)
                Next p_n
            Next ch_n
        End With

        ' Even with ALMCnt at 0, a later clear still blanks row 0.
        ALMCnt = 0 '発生カウンタクリア

        ACx_INT.historyname = My.Application.Info.DirectoryPath & _
            "\History\"
        Dim now_t As Date = Date.Now
        ' Parts are not zero-padded: month 1, day 3 at 9:05:07 gives ..._1_3_9_5_7.txt.
        ACx_INT.historyname = ACx_INT.historyname & now_t.Year & "_" & now_t.Month & "_" & now_t.Day
        ACx_INT.historyname = ACx_INT.historyname & "_" & now_t.Hour & "_" & now_t.Minute & "_" & now_t.Second & ".txt"

    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Hide keeps the form and its grid contents.
        Me.Hide()
    End Sub

End Class
