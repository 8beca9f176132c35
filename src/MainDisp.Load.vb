' Sets up the main form when it loads. It fills the chart grid with fixed signal labels and copies
' the shared chart settings into the option buttons, labels and check boxes. It then lists every
' channel slot from 0 to 94 whose Devicechk entry is nonzero in both channel combo boxes. Whether
' any such channel exists decides which channel controls are visible, and the first such channel
' picks one of two label layouts. Finally it names the bar graphs, builds the tab page manager,
' reads Timeout from the registry, and starts Timer1 as the very last step.
Option Explicit On

Imports System.IO.Ports
Imports TALVILIO_DEF

Partial Public Class MainDisp

    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    'メイン

    Private Sub MainDisp_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Becomes True only when at least one of the 95 channel slots has a nonzero Devicechk
        ' entry; later it decides whether the channel controls are shown.
        Dim ComCmp As Boolean = False
        Dim i As Integer

        Dim Column As DataGridViewColumn

        'チャート設定
        With DataGridView1    'データグリッドの表示A
            ' Twenty fixed rows; the loop writes the same label texts into columns 5 onwards of
            ' each row, some addressed through named constants.
            .Rows.Add(20)
            .RowHeadersVisible = False
            For i = 0 To 19
                .Rows(i).Cells(5).Value = "OUT1"
                .Rows(i).Cells(6).Value = "OUT2"
                .Rows(i).Cells(7).Value = "AT/ATR"
                .Rows(i).Cells(8).Value = "EVT1"
                .Rows(i).Cells(9).Value = "EVT2"
                .Rows(i).Cells(10).Value = "EVT3"
                .Rows(i).Cells(11).Value = "EVT4"
                .Rows(i).Cells(EVT5).Value = "EVT5"
                .Rows(i).Cells(UP).Value = "OVER"
                .Rows(i).Cells(DOWN).Value = "UNDER"
                .Rows(i).Cells(EI1).Value = "EI1"
                .Rows(i).Cells(16).Value = "EI2"
                .Rows(i).Cells(EI3).Value = "EI3"
                .Rows(i).Cells(EI4).Value = "EI4"
            Next i
        End With
        ' Sorting is turned off so a header click cannot reorder the fixed rows.
        For Each Column In DataGridView1.Columns
            Column.SortMode = DataGridViewColumnSortMode.NotSortable
        Next Column

        ' Any value other than 1 or 2 falls back to the first option, so for example 5 checks
        ' Opt_01.
        Select Case (Chart_Xmode)
            Case 0
                Opt_01.Checked = True : Opt_02.Checked = False : Opt_03.Checked = False
            Case 1
                Opt_02.Checked = True : Opt_01.Checked = False : Opt_03.Checked = False
            Case 2
                Opt_03.Checked = True : Opt_01.Checked = False : Opt_02.Checked = False
            Case Else 'チャート X軸モード
                Opt_01.Checked = True : Opt_02.Checked = False : Opt_03.Checked = False
        End Select
        Lbl_T2.Text = Chart_Xtime    'チャート X軸時間幅
        Lbl_High1.Text = Chart_YSH  'チャート Y軸スケール上限値
        Lbl_Low1.Text = Chart_YSL  'チャート Y軸スケール下限値
        Lbl_Division1.Text = Chart_Y

        ' Only the exact value 1 checks the box; any other value, such as 2, leaves it unchecked.
        If Chart_Synchro = &H1 Then
            CkbSynchro.Checked = True
        Else
            CkbSynchro.Checked = False
        End If
        If Chart_Synchro2 = &H1 Then
            CkbSynchro2.Checked = True
        Else
            CkbSynchro2.Checked = False
        End If

        SubDisp_History.DataGridView1.Rows.Add(300)

        ToolStripStatusLabel3.Text = My.Resources.Tracemsg004
        ToolStripStatusLabel4.Text = My.Resources.Tracemsg005

        ' Channel names are added in ascending slot order, and the index is set to 0 right after
        ' the first add, so the lowest present channel starts selected.
        CmbCH.Items.Clear()
        For i = 0 To 94
            If Devicechk(i) <> 0 Then
                ComCmp = True
                CmbCH.Items.Add(Chname(i))
                If CmbCH.SelectedIndex = -1 Then CmbCH.SelectedIndex = 0
            End If
        Next i

        CmbCH2.Items.Clear()
        For i = 0 To 94
            If Devicechk(i) <> 0 Then
                CmbCH2.Items.Add(Chname(i))
                If CmbCH2.SelectedIndex = -1 Then CmbCH2.SelectedIndex = 0

            End If
        Next i

        ' With no channel present, only these six controls are hidden; the Grb group boxes keep
        ' the visibility they already had.
        If ComCmp = True Then
            Label1.Visible = True
            Label12.Visible = True
            CmbCH.Visible = True
            CmbCH2.Visible = True
            GroupBox2.Visible = True
            TabControl3.Visible = True
            GrbSV.Visible = True
            GrbPID.Visible = True
            GrbAT.Visible = True
            GrbInput.Visible = True
            GrbEVTIn.Visible = True
            GrbEVTOut.Visible = True
            GrbPro.Visible = True
            GrbTime.Visible = True
            GrbOut.Visible = True
            GrbHeater.Visible = True
            GrbLoop.Visible = True
            GrbTimeSignal.Visible = True
            GrbAlarm.Visible = True
            GrbExternal.Visible = True
            GrbTrans.Visible = True
            GrbOther.Visible = True
            GrbMode.Visible = True
        Else
            Label1.Visible = False
            Label12.Visible = False
            CmbCH.Visible = False
            CmbCH2.Visible = False
            GroupBox2.Visible = False
            TabControl3.Visible = False
        End If

        ' Only the lowest-numbered present channel is checked, because Exit For ends the loop;
        ' with no channel, neither label routine runs.
        For i = 0 To 94    '受信データがある場合、受信データのあるCHを指定する
            If Devicechk(i) <> 0 Then
                If SetData(i, &H4C) = 1 Then
                    Display2LabelSet()
                Else
                    Display1LabelSet()
                End If
                Exit For
            End If
        Next i

        BarGraphArray = GetControlArrayByName(Me, "BarGraph")

        'デジタルメータの名称*******************************************************以下
        For i = 0 To 19 'SV
            ' Captions are zero-padded by Format, so 7 becomes "07"; the array needs at least 20
            ' entries.
            BarGraphArray(i).GroupBox1.Text = Format(i, "00")
        Next i
        'デジタルメータの名称*******************************************************以上

        ScaleSet()


        _tabPageManager = New TabPageManager(TabControl5)

        ' GetSetting returns "400" when no value is stored, and Timer1 starts only after that
        ' value is in place.
        Timeout = GetSetting(REGNAME1, REGNAME2, "Timeout", "400")
        Timer1.Enabled = True

    End Sub

#End Region

End Class
