' Reads a device's PID-related settings over the ShinkoCommTCP link, and decides which setting
' labels and group boxes of the main form are shown for one device. ReadPID sends one read command
' per CommandAdr index in five short blocks and passes each acknowledged reply to
' ACx_INT.ReadDataSet. It shows each outcome in the status strip, then sends one more command.
' ItemDisplay1 works from the shared SetData, MonOPUSE, MonSTATUS2 and ACx15A tables for the given
' DevNo. It calls the five EVTnDisplay routines before it reads EVTOperation(0) to (4) for the
' alarm group, so that order must be kept. ItemDisplay3 toggles two option groups straight from
' MonOPUSE bits.
Option Strict Off
Option Explicit On

Imports ShinkoCommTCP
Imports System
Imports System.Runtime.InteropServices
Imports System.Threading.Thread
Imports System.Data.OleDb


Partial Public Class MainDisp
    Inherits System.Windows.Forms.Form

#Region "PIDの読込み"
    '''=========================================================================
    '''<summary>PIDCのPID情報読込み</summary>
    '''<param name="DevNo">装置№</param>
    '''=========================================================================
    Public Sub ReadPID(ByVal DevNo As Integer)

        ' First and last CommandAdr index, both inclusive, of the block read in the current pass
        ' of the outer loop.
        Dim nSTCD As Short
        Dim nEDCD As Short
        ' Four-digit hex address sent with each command, built from CommandAdr.
        Dim strSTCD As String
        Dim strEDCD As String
        ' Reply to each read command in the loop; its first character is the handshake that the
        ' Select below tests.
        Dim strSF1 As String
        ' Reply to the single command sent after the loop.
        Dim strRD1 As String
        Dim strLSW As String
        ' Index into CommandAdr, also passed to ReadDataSet so it knows which entry the reply
        ' belongs to.
        Dim nCNT As Short
        Dim nCnt1 As Short
        ' Data field of the final command.
        Dim strWkSTR As String

        '    'データ読込み


        For nCnt1 = 0 To 4

            ' Picks five blocks of five consecutive indexes, each block starting 8 above the
            ' previous one (319-323, 327-331, 335-339, 343-347, 351-355), so 25 read commands go
            ' out in all. The three indexes between blocks, such as 324 to 326, are not read.
            Select Case nCnt1
                Case 0
                    nSTCD = 319
                    nEDCD = 323
                Case 1
                    nSTCD = 327
                    nEDCD = 331
                Case 2
                    nSTCD = 335
                    nEDCD = 339
                Case 3
                    nSTCD = 343
                    nEDCD = 347
                Case Else
                    nSTCD = 351
                    nEDCD = 355
            End Select

            ' Sends one command per index in the block, in ascending order.
            For nCNT = nSTCD To nEDCD
                '仮設定値設定時
                strSTCD = Strings.Right("0000" & Hex(CommandAdr(nCNT)), 4)
                ' The device is addressed by the character with code 32 + DevNo, so DevNo 1 gives
                ' Chr(33), "!". The blank third argument makes this a read, unlike the final
                ' command, which passes "P" and a data field.
                strSF1 = ACx_INT.Sendcomm(Chr(32 + DevNo), " ", " ", strSTCD, "", 3)
                ' Only the first character of the reply decides the outcome; an empty reply gives
                ' "", which has its own case below.
                strLSW = Mid(strSF1, 1, 1)

                ' The status labels are rewritten for every command, so after the loop they show
                ' only the outcome of the last one; a failure on an earlier index does not stay on
                ' screen.
                Select Case strLSW
                    Case Chr(ACK)
                        ToolStripStatusLabel2.Text = ""
                        ToolStripStatusLabel2.BackColor = Color.White
                        ToolStripStatusLabel1.Text = "OK"
                        ' Only an ACK reply is handed on, together with its index nCNT, so NAK,
                        ' empty and other replies are not passed to ReadDataSet.
                        ACx_INT.ReadDataSet(DevNo, strSF1, nCNT)

                    Case Chr(NAK)
                        ToolStripStatusLabel2.Text = ""
                        ToolStripStatusLabel2.BackColor = Color.White
                        ToolStripStatusLabel1.Text = "NG"

                    ' An empty reply is the only case that turns the second status label red and
                    ' shows the msg492 text; the other failures just show "NG".
                    Case ""
                        ToolStripStatusLabel1.Text = "NG"
                        ToolStripStatusLabel2.BackColor = Color.Red
                        ToolStripStatusLabel2.Text = My.Resources.msg492

                    Case Else
                        ToolStripStatusLabel2.Text = ""
                        ToolStripStatusLabel2.BackColor = Color.White
                        ToolStripStatusLabel1.Text = "NG"

                End Select 'strLSW  '2014/04/09 合わせて、Caseステートメントのインデントを調整
            Next

        Next

        ' After all 25 reads, one command with "P" in the third argument and data "0001" goes to
        ' address CommandAdr(108). Its reply is only reported, never handed to ReadDataSet.
        strWkSTR = "0001"
        strSTCD = Strings.Right("0000" & Hex(CommandAdr(108)), 4)
        strRD1 = ACx_INT.Sendcomm(Chr(32 + DevNo), " ", "P", strSTCD, strWkSTR, 3)
        strLSW = Mid(strRD1, 1, 1)

        ' Uses the same mapping as the loop, so this result replaces whatever status the last read
        ' left on screen.
        Select Case strLSW
            Case Chr(ACK)
                ToolStripStatusLabel2.Text = ""
                ToolStripStatusLabel2.BackColor = Color.White
                ToolStripStatusLabel1.Text = "OK"
            Case Chr(NAK)
                ToolStripStatusLabel2.Text = ""
                ToolStripStatusLabel2.BackColor = Color.White
                ToolStripStatusLabel1.Text = "NG"
            Case ""
                ToolStripStatusLabel1.Text = "NG"
                ToolStripStatusLabel2.BackColor = Color.Red
                ToolStripStatusLabel2.Text = My.Resources.msg492

            Case Else
                ToolStripStatusLabel2.Text = ""
                ToolStripStatusLabel2.BackColor = Color.White
                ToolStripStatusLabel1.Text = "NG"

        End Select

    End Sub
#End Region

#Region "項目表示"
    ''' <summary>
    ''' Shows or hides the setting labels for DevNo. Most setting numbers NNN have a Lbl_SetNNN,
    ''' Lbl_NNN and Lbl_TNNN label that are switched together. A first part depends on whether
    ''' ACx15A(DevNo) is 1, and a common part then applies rules from event settings 44 to 48 and
    ''' the option bits. The common part runs last, so it decides the final state of every label it
    ''' touches.
    ''' </summary>
    Public Sub ItemDisplay1(ByVal DevNo As Integer)

        'パラメータ表示
        If ACx15A(DevNo) = 1 Then

            ' The EVTnDisplay calls come first in both branches because they fill EVTOperation,
            ' which the alarm loop at the end of this method reads.
            EVT1Display(DevNo)
            EVT2Display(DevNo)
            EVT3Display(DevNo)
            EVT4Display(DevNo)
            EVT5Display(DevNo)

            ' Hides the rows this branch does not use. The labels 068 to 070 and GrbHeater hidden
            ' here are set again by the output-unit checks in the common part, which then decide
            ' their final state.
            Lbl_Set015.Visible = False
            Lbl_Set027.Visible = False
            Lbl_Set028.Visible = False
            Lbl_Set032.Visible = False
            Lbl_Set033.Visible = False
            Lbl_Set034.Visible = False
            Lbl_Set035.Visible = False
            Lbl_Set036.Visible = False
            Lbl_Set039.Visible = False
            Lbl_Set045.Visible = False
            Lbl_Set046.Visible = False
            Lbl_Set052.Visible = False
            Lbl_Set053.Visible = False
            Lbl_Set054.Visible = False
            Lbl_Set055.Visible = False
            Lbl_Set056.Visible = False
            Lbl_Set057.Visible = False
            Lbl_Set068.Visible = False
            Lbl_Set069.Visible = False
            Lbl_Set070.Visible = False
            GrbHeater.Visible = False

            Lbl_Set320.Visible = False
            Lbl_Set328.Visible = False
            Lbl_Set336.Visible = False
            Lbl_Set344.Visible = False
            Lbl_Set352.Visible = False
            Lbl_Set103.Visible = True

            ' Setting 103 chooses the pair shown: 0 shows rows 104 and 105, and any other value
            ' shows 106 and 107. The same test is repeated for the Lbl_ and Lbl_T labels further
            ' down.
            If SetData(DevNo, 103) = 0 Then

                Lbl_Set104.Visible = True
                Lbl_Set105.Visible = True
                Lbl_Set106.Visible = False
                Lbl_Set107.Visible = False
                'ADDSTART 2012/03/13 共通変更
                '機能追加 SelCh3 がリストで選択されている装置№. DevNo は使用できない
                If ACx_Version(SelCh3) >= 3 Then
                    Lbl_Set358.Visible = True
                Else
                    Lbl_Set358.Visible = False
                End If
                'ADDEND 2012/03/13
            Else
                Lbl_Set104.Visible = False
                Lbl_Set105.Visible = False
                Lbl_Set106.Visible = True
                Lbl_Set107.Visible = True
                ' With setting 103 nonzero, row 358 is hidden whatever the version.
                Lbl_Set358.Visible = False
            End If


            Lbl_015.Visible = False
            Lbl_027.Visible = False
            Lbl_028.Visible = False
            Lbl_032.Visible = False
            Lbl_033.Visible = False
            Lbl_034.Visible = False
            Lbl_035.Visible = False
            Lbl_036.Visible = False
            Lbl_039.Visible = False
            Lbl_045.Visible = False
            Lbl_046.Visible = False
            Lbl_052.Visible = False
            Lbl_053.Visible = False
            Lbl_054.Visible = False
            Lbl_055.Visible = False
            Lbl_056.Visible = False
            Lbl_057.Visible = False
            Lbl_068.Visible = False
            Lbl_069.Visible = False
            Lbl_070.Visible = False

            Lbl_320.Visible = False
            Lbl_328.Visible = False
            Lbl_336.Visible = False
            Lbl_344.Visible = False
            Lbl_352.Visible = False
            Lbl_103.Visible = True

            If SetData(DevNo, 103) = 0 Then
                Lbl_104.Visible = True
                Lbl_105.Visible = True
                Lbl_106.Visible = False
                Lbl_107.Visible = False
                ' This sets Lbl_Set358 a second time, again from ACx_Version(SelCh3). Because it runs
                ' after the SelCh3 check above, it decides the label's final state whenever
                ' SetData(DevNo, 103) is 0.
                If ACx_Version(SelCh3) >= 3 Then
                    Lbl_Set358.Visible = True
                    Lbl_358.Visible = True
                Else
                    Lbl_Set358.Visible = False
                    Lbl_358.Visible = False
                End If
            Else
                Lbl_104.Visible = False
                Lbl_105.Visible = False
                Lbl_106.Visible = True
                Lbl_107.Visible = True
                Lbl_358.Visible = False
            End If

            ' The Lbl_T labels are switched separately from the other two sets, and this list
            ' hides fewer of them (no T032, T045, T046, T054, T057 or T069 here).
            Lbl_T015.Visible = False
            Lbl_T027.Visible = False
            Lbl_T028.Visible = False
            Lbl_T033.Visible = False
            Lbl_T034.Visible = False
            Lbl_T035.Visible = False
            Lbl_T036.Visible = False
            Lbl_T039.Visible = False
            Lbl_T052.Visible = False
            Lbl_T053.Visible = False
            Lbl_T055.Visible = False
            Lbl_T056.Visible = False
            Lbl_T068.Visible = False
            Lbl_T070.Visible = False

            Lbl_B320.Visible = False
            Lbl_B328.Visible = False
            Lbl_B336.Visible = False
            Lbl_B344.Visible = False
            Lbl_B352.Visible = False

            ' Third copy of the setting 103 test, for the Lbl_T pair only.
            If SetData(DevNo, 103) = 0 Then
                Lbl_T104.Visible = True
                Lbl_T105.Visible = True
                Lbl_T106.Visible = False
                Lbl_T107.Visible = False
            Else
                Lbl_T104.Visible = False
                Lbl_T105.Visible = False
                Lbl_T106.Visible = True
                Lbl_T107.Visible = True
            End If




        Else

            ' Branch for every ACx15A value other than 1.
            EVT1Display(DevNo)
            EVT2Display(DevNo)
            EVT3Display(DevNo)
            EVT4Display(DevNo)
            EVT5Display(DevNo)

            ' Row 015 needs both bit &H100 of MonOPUSE and a nonzero setting 319. For example,
            ' MonOPUSE = &H120 with setting 319 = 2 shows it, while setting 319 = 0 or a cleared
            ' bit hides it.
            If (MonOPUSE(DevNo) And &H100) = &H100 Then  'MonOption (B8)=1の時
                If SetData(DevNo, 319) = 0 Then
                    Lbl_Set015.Visible = False
                    Lbl_015.Visible = False
                    Lbl_T015.Visible = False
                Else
                    Lbl_Set015.Visible = True
                    Lbl_015.Visible = True
                    Lbl_T015.Visible = True
                End If

            Else
                Lbl_Set015.Visible = False
                Lbl_015.Visible = False
                Lbl_T015.Visible = False
            End If
            Lbl_Set027.Visible = True
            Lbl_Set039.Visible = True

            ' The same &H100 bit switches all five groups 320, 328, 336, 344 and 352 at once.
            ' These numbers sit one above each block start that ReadPID reads (319, 327, and so
            ' on).
            If (MonOPUSE(DevNo) And &H100) = &H100 Then 'OptSSR2追加
                Lbl_Set320.Visible = True
                Lbl_320.Visible = True
                Lbl_B320.Visible = True
                Lbl_Set328.Visible = True
                Lbl_328.Visible = True
                Lbl_B328.Visible = True
                Lbl_Set336.Visible = True
                Lbl_336.Visible = True
                Lbl_B336.Visible = True
                Lbl_Set344.Visible = True
                Lbl_344.Visible = True
                Lbl_B344.Visible = True
                Lbl_Set352.Visible = True
                Lbl_352.Visible = True
                Lbl_B352.Visible = True

            Else
                Lbl_Set352.Visible = False
                Lbl_352.Visible = False
                Lbl_B352.Visible = False
                Lbl_Set320.Visible = False
                Lbl_Set328.Visible = False
                Lbl_Set336.Visible = False
                Lbl_Set344.Visible = False
                Lbl_320.Visible = False
                Lbl_328.Visible = False
                Lbl_336.Visible = False
                Lbl_344.Visible = False
                Lbl_B320.Visible = False
                Lbl_B328.Visible = False
                Lbl_B336.Visible = False
                Lbl_B344.Visible = False

            End If

            'ADDSTART 2012/02/21 共通変更
            Lbl_Set103.Visible = False
            ' Hides the 103 to 107 and 358 rows that the other branch manages, so changing ACx15A
            ' for a device leaves none of them on screen.
            Lbl_Set104.Visible = False
            Lbl_Set105.Visible = False
            Lbl_Set106.Visible = False
            Lbl_Set107.Visible = False
            Lbl_027.Visible = True
            Lbl_039.Visible = True
            Lbl_103.Visible = False
            Lbl_104.Visible = False
            Lbl_105.Visible = False
            Lbl_106.Visible = False
            Lbl_107.Visible = False
            Lbl_T027.Visible = True
            Lbl_T039.Visible = True
            Lbl_T104.Visible = False
            Lbl_T105.Visible = False
            Lbl_T106.Visible = False
            Lbl_T107.Visible = False
            Lbl_Set358.Visible = False
            Lbl_358.Visible = False
            'ADDEND 2012/02/21

        End If

        ' Common part for both branches: rows 001 and 014 and the listed Lbl_T labels are always
        ' shown.
        Lbl_Set001.Visible = True
        Lbl_001.Visible = True
        Lbl_T001.Visible = True

        Lbl_Set014.Visible = True
        Lbl_014.Visible = True
        Lbl_T014.Visible = True
        Lbl_T025.Visible = True
        Lbl_T029.Visible = True
        Lbl_T030.Visible = True
        Lbl_T038.Visible = True
        Lbl_T095.Visible = True
        'ALM-RESET追加 2016.04.01
        If (MonSTATUS2(DevNo) And &H1000) = &H1000 Then
            ' Rows 077 to 079 depend on bit &H1000 of MonSTATUS2 rather than on MonOPUSE.
            Lbl_Set077.Visible = True
            Lbl_Set078.Visible = True
            Lbl_Set079.Visible = True
            Lbl_077.Visible = True
            Lbl_078.Visible = True
            Lbl_079.Visible = True
            Lbl_T079.Visible = True
        Else
            Lbl_Set077.Visible = False
            Lbl_Set078.Visible = False
            Lbl_Set079.Visible = False
            Lbl_077.Visible = False
            Lbl_078.Visible = False
            Lbl_079.Visible = False
            Lbl_T079.Visible = False
        End If

        ' Settings 44 to 48 are checked as a set: if any one of the five equals UP or DOWN, the
        ' time rows and GrbTime are shown. For example, only setting 47 = DOWN is enough.
        If SetData(DevNo, 44) = UP Or SetData(DevNo, 44) = DOWN Or SetData(DevNo, 45) = UP Or SetData(DevNo, 45) = DOWN Or _
            SetData(DevNo, 46) = UP Or SetData(DevNo, 46) = DOWN Or SetData(DevNo, 47) = UP Or SetData(DevNo, 47) = DOWN Or _
            SetData(DevNo, 48) = UP Or SetData(DevNo, 48) = DOWN Then
            Lbl_Set064.Visible = True
            Lbl_Set065.Visible = True
            Lbl_Set066.Visible = True
            Lbl_Set067.Visible = True

            Lbl_064.Visible = True
            Lbl_065.Visible = True
            Lbl_066.Visible = True
            Lbl_067.Visible = True
            Lbl_T066.Visible = True
            Lbl_T067.Visible = True

            GrbTime.Visible = True

        Else
            Lbl_Set064.Visible = False
            Lbl_Set065.Visible = False
            Lbl_Set066.Visible = False
            Lbl_Set067.Visible = False
            Lbl_064.Visible = False
            Lbl_065.Visible = False
            Lbl_066.Visible = False
            Lbl_067.Visible = False
            Lbl_T066.Visible = False
            Lbl_T067.Visible = False

            GrbTime.Visible = False
        End If

        ' The heater rows need bit &H20 of MonOPUSE and at least one of settings 44 to 48 equal to
        ' EI1. Bit &H40 then decides whether row 070 joins rows 068 and 069.
        If (MonOPUSE(DevNo) And &H20) = &H20 Then
            '出力調節計ユニット付
            If (MonOPUSE(DevNo) And &H40) = &H40 Then
                'RSP610付加
                If SetData(DevNo, 44) = EI1 Or SetData(DevNo, 45) = EI1 Or SetData(DevNo, 46) = EI1 Or SetData(DevNo, 47) = EI1 Or SetData(DevNo, 48) = EI1 Then
                    Lbl_Set068.Visible = True
                    Lbl_Set069.Visible = True
                    Lbl_Set070.Visible = True
                    Lbl_068.Visible = True
                    Lbl_069.Visible = True
                    Lbl_070.Visible = True
                    Lbl_T069.Visible = True
                    Lbl_T070.Visible = True
                    GrbHeater.Visible = True
                Else
                    Lbl_Set068.Visible = False
                    Lbl_Set069.Visible = False
                    Lbl_Set070.Visible = False
                    Lbl_068.Visible = False
                    Lbl_069.Visible = False
                    Lbl_070.Visible = False
                    Lbl_T069.Visible = False
                    Lbl_T070.Visible = False
                    GrbHeater.Visible = False
                End If
            Else
                'RSP610無し
                If SetData(DevNo, 44) = EI1 Or SetData(DevNo, 45) = EI1 Or SetData(DevNo, 46) = EI1 Or SetData(DevNo, 47) = EI1 Or SetData(DevNo, 48) = EI1 Then
                    ' Without bit &H40, row 070 and its Lbl_T stay hidden even when EI1 is
                    ' selected, while GrbHeater is still shown.
                    Lbl_Set068.Visible = True
                    Lbl_Set069.Visible = True
                    Lbl_Set070.Visible = False
                    Lbl_068.Visible = True
                    Lbl_069.Visible = True
                    Lbl_070.Visible = False
                    Lbl_T069.Visible = True
                    Lbl_T070.Visible = False
                    GrbHeater.Visible = True
                Else
                    Lbl_Set068.Visible = False
                    Lbl_Set069.Visible = False
                    Lbl_Set070.Visible = False
                    Lbl_068.Visible = False
                    Lbl_069.Visible = False
                    Lbl_070.Visible = False
                    Lbl_T069.Visible = False
                    Lbl_T070.Visible = False
                    GrbHeater.Visible = False
                End If
            End If
        Else
            '出力調節計ユニット無し
            Lbl_Set068.Visible = False
            Lbl_Set069.Visible = False
            Lbl_Set070.Visible = False
            Lbl_068.Visible = False
            Lbl_069.Visible = False
            Lbl_070.Visible = False
            Lbl_T069.Visible = False
            Lbl_T070.Visible = False
            GrbHeater.Visible = False
        End If

        '比例制御の場合
        If SetData(DevNo, 44) = 16 Or SetData(DevNo, 45) = 16 Or SetData(DevNo, 46) = 16 Or SetData(DevNo, 47) = 16 Or SetData(DevNo, 48) = 16 Then
            ' The literal 16 in any of settings 44 to 48 shows rows 071 and 072 with GrbLoop.
            Lbl_Set071.Visible = True
            Lbl_Set072.Visible = True
            Lbl_071.Visible = True
            Lbl_072.Visible = True
            Lbl_T071.Visible = True
            Lbl_T072.Visible = True
            GrbLoop.Visible = True
        Else
            Lbl_Set071.Visible = False
            Lbl_Set072.Visible = False
            Lbl_071.Visible = False
            Lbl_072.Visible = False
            Lbl_T071.Visible = False
            Lbl_T072.Visible = False
            GrbLoop.Visible = False
        End If

        'タイマー表示するとき
        If SetData(DevNo, 44) = EI3 Or SetData(DevNo, 45) = EI3 Or SetData(DevNo, 46) = EI3 Or SetData(DevNo, 47) = EI3 Or SetData(DevNo, 48) = EI3 Then
            'AL-56追加
            Lbl_Set073.Visible = True
            ' Any of settings 44 to 48 equal to EI3 shows rows 073 to 075 with GrbTimeSignal.
            Lbl_Set074.Visible = True
            Lbl_Set075.Visible = True
            Lbl_073.Visible = True
            Lbl_074.Visible = True
            Lbl_075.Visible = True
            Lbl_T074.Visible = True
            Lbl_T075.Visible = True
            GrbTimeSignal.Visible = True
        Else
            Lbl_Set073.Visible = False
            Lbl_Set074.Visible = False
            Lbl_Set075.Visible = False
            Lbl_073.Visible = False
            Lbl_074.Visible = False
            Lbl_075.Visible = False
            Lbl_T074.Visible = False
            Lbl_T075.Visible = False
            GrbTimeSignal.Visible = False
        End If

        'アラーム表示するとき
        For nCnt As Integer = 0 To 4
            ' GrbAlarm is shown as soon as any EVTOperation entry from 0 to 4 is 0. For example,
            ' {1, 1, 0, 1, 1} shows it at nCnt = 2 and stops the loop. If all five are 1, the loop
            ' reaches nCnt = 4 and hides it.
            If EVTOperation(nCnt) = 0 Then
                GrbAlarm.Visible = True
                Exit For
            ElseIf nCnt = 4 Then
                ' Reached only when entries 0 to 3 were all nonzero and entry 4 is nonzero too; if
                ' entry 4 is 0, the first branch wins.
                GrbAlarm.Visible = False
            End If
        Next nCnt

    End Sub

    ''' <summary>
    ''' Shows or hides the event 1 rows from setting 44 for DevNo and records the result in
    ''' EVTOperation(0): 1 when the group is hidden, 0 when it is shown. ItemDisplay1 reads that
    ''' flag for GrbAlarm.
    ''' </summary>
    Public Sub EVT1Display(ByVal DevNo As Integer)
        'イベント１機能
        'ADDSTART 2017.02.23
        Select Case SetData(DevNo, 44)
            ' Matches 0 and every value from UP through 19 inclusive. If UP is above 19, the range
            ' matches nothing and only 0 falls here; every other value goes to Case Else.
            Case 0, UP To 19
                Lbl_Set049.Visible = False  '03/07/23 Lbl_049→Lbl_Set049
                Lbl_Set050.Visible = False
                Lbl_Set051.Visible = False
                Lbl_049.Visible = False
                Lbl_050.Visible = False
                Lbl_051.Visible = False
                Lbl_T049.Visible = False
                Lbl_T050.Visible = False
                'ADDEND 2017.02.23
                Lbl_Set002.Visible = False
                Lbl_002.Visible = False
                Lbl_T002.Visible = False

                ' The first parameter series is 15 labels numbered 126 to 308 in steps of 13. The
                ' second series, 127 to 309, uses the same step offset by one.
                Lbl_PSet126.Visible = False
                Lbl_PSet139.Visible = False
                Lbl_PSet152.Visible = False
                Lbl_PSet165.Visible = False
                Lbl_PSet178.Visible = False
                Lbl_PSet191.Visible = False
                Lbl_PSet204.Visible = False
                Lbl_PSet217.Visible = False
                Lbl_PSet230.Visible = False
                Lbl_PSet243.Visible = False
                Lbl_PSet256.Visible = False
                Lbl_PSet269.Visible = False
                Lbl_PSet282.Visible = False
                Lbl_PSet295.Visible = False
                Lbl_PSet308.Visible = False

                Lbl_P126.Visible = False
                Lbl_P139.Visible = False
                Lbl_P152.Visible = False
                Lbl_P165.Visible = False
                Lbl_P178.Visible = False
                Lbl_P191.Visible = False
                Lbl_P204.Visible = False
                Lbl_P217.Visible = False
                Lbl_P230.Visible = False
                Lbl_P243.Visible = False
                Lbl_P256.Visible = False
                Lbl_P269.Visible = False
                Lbl_P282.Visible = False
                Lbl_P295.Visible = False
                Lbl_P308.Visible = False

                Lbl_PT126.Visible = False
                Lbl_PT139.Visible = False
                Lbl_PT152.Visible = False
                Lbl_PT165.Visible = False
                Lbl_PT178.Visible = False
                Lbl_PT191.Visible = False
                Lbl_PT204.Visible = False
                Lbl_PT217.Visible = False
                Lbl_PT230.Visible = False
                Lbl_PT243.Visible = False
                Lbl_PT256.Visible = False
                Lbl_PT269.Visible = False
                Lbl_PT282.Visible = False
                Lbl_PT295.Visible = False
                Lbl_PT308.Visible = False

                Lbl_Set003.Visible = False
                Lbl_003.Visible = False
                Lbl_T003.Visible = False

                Lbl_PSet127.Visible = False
                Lbl_PSet140.Visible = False
                Lbl_PSet153.Visible = False
                Lbl_PSet166.Visible = False
                Lbl_PSet179.Visible = False
                Lbl_PSet192.Visible = False
                Lbl_PSet205.Visible = False
                Lbl_PSet218.Visible = False
                Lbl_PSet231.Visible = False
                Lbl_PSet244.Visible = False
                Lbl_PSet257.Visible = False
                Lbl_PSet270.Visible = False
                Lbl_PSet283.Visible = False
                Lbl_PSet296.Visible = False
                Lbl_PSet309.Visible = False

                Lbl_P127.Visible = False
                Lbl_P140.Visible = False
                Lbl_P153.Visible = False
                Lbl_P166.Visible = False
                Lbl_P179.Visible = False
                Lbl_P192.Visible = False
                Lbl_P205.Visible = False
                Lbl_P218.Visible = False
                Lbl_P231.Visible = False
                Lbl_P244.Visible = False
                Lbl_P257.Visible = False
                Lbl_P270.Visible = False
                Lbl_P283.Visible = False
                Lbl_P296.Visible = False
                Lbl_P309.Visible = False

                Lbl_PT127.Visible = False
                Lbl_PT140.Visible = False
                Lbl_PT153.Visible = False
                Lbl_PT166.Visible = False
                Lbl_PT179.Visible = False
                Lbl_PT192.Visible = False
                Lbl_PT205.Visible = False
                Lbl_PT218.Visible = False
                Lbl_PT231.Visible = False
                Lbl_PT244.Visible = False
                Lbl_PT257.Visible = False
                Lbl_PT270.Visible = False
                Lbl_PT283.Visible = False
                Lbl_PT296.Visible = False
                Lbl_PT309.Visible = False
                ' 1 marks event 1 as hidden, so it does not count towards GrbAlarm.
                EVTOperation(0) = 1
            Case Else
                'ADDSTART 2017.02.23
                Lbl_Set049.Visible = True     '03/07/23 Lbl_049→Lbl_Set049
                Lbl_Set050.Visible = True
                Lbl_Set051.Visible = True
                Lbl_049.Visible = True
                Lbl_050.Visible = True
                Lbl_051.Visible = True
                Lbl_T049.Visible = True
                Lbl_T050.Visible = True
                'ADDEND 2017.02.23
                Lbl_Set002.Visible = True
                Lbl_002.Visible = True
                Lbl_T002.Visible = True

                Lbl_PSet126.Visible = True
                Lbl_PSet139.Visible = True
                Lbl_PSet152.Visible = True
                Lbl_PSet165.Visible = True
                Lbl_PSet178.Visible = True
                Lbl_PSet191.Visible = True
                Lbl_PSet204.Visible = True
                Lbl_PSet217.Visible = True
                Lbl_PSet230.Visible = True
                Lbl_PSet243.Visible = True
                Lbl_PSet256.Visible = True
                Lbl_PSet269.Visible = True
                Lbl_PSet282.Visible = True
                Lbl_PSet295.Visible = True
                Lbl_PSet308.Visible = True

                Lbl_P126.Visible = True
                Lbl_P139.Visible = True
                Lbl_P152.Visible = True
                Lbl_P165.Visible = True
                Lbl_P178.Visible = True
                Lbl_P191.Visible = True
                Lbl_P204.Visible = True
                Lbl_P217.Visible = True
                Lbl_P230.Visible = True
                Lbl_P243.Visible = True
                Lbl_P256.Visible = True
                Lbl_P269.Visible = True
                Lbl_P282.Visible = True
                Lbl_P295.Visible = True
                Lbl_P308.Visible = True

                Lbl_PT126.Visible = True
                Lbl_PT139.Visible = True
                Lbl_PT152.Visible = True
                Lbl_PT165.Visible = True
                Lbl_PT178.Visible = True
                Lbl_PT191.Visible = True
                Lbl_PT204.Visible = True
                Lbl_PT217.Visible = True
                Lbl_PT230.Visible = True
                Lbl_PT243.Visible = True
                Lbl_PT256.Visible = True
                Lbl_PT269.Visible = True
                Lbl_PT282.Visible = True
                Lbl_PT295.Visible = True
                Lbl_PT308.Visible = True

                ' Only setting 44 values 4, 6 or EVT5 add row 003 and the second series 127 to
                ' 309. Any other shown value keeps just row 002 and the series 126 to 308.
                If SetData(DevNo, 44) = 4 Or SetData(DevNo, 44) = 6 Or SetData(DevNo, 44) = EVT5 Then
                    Lbl_Set003.Visible = True
                    Lbl_003.Visible = True
                    Lbl_T003.Visible = True

                    Lbl_PSet127.Visible = True
                    Lbl_PSet140.Visible = True
                    Lbl_PSet153.Visible = True
                    Lbl_PSet166.Visible = True
                    Lbl_PSet179.Visible = True
                    Lbl_PSet192.Visible = True
                    Lbl_PSet205.Visible = True
                    Lbl_PSet218.Visible = True
                    Lbl_PSet231.Visible = True
                    Lbl_PSet244.Visible = True
                    Lbl_PSet257.Visible = True
                    Lbl_PSet270.Visible = True
                    Lbl_PSet283.Visible = True
                    Lbl_PSet296.Visible = True
                    Lbl_PSet309.Visible = True

                    Lbl_P127.Visible = True
                    Lbl_P140.Visible = True
                    Lbl_P153.Visible = True
                    Lbl_P166.Visible = True
                    Lbl_P179.Visible = True
                    Lbl_P192.Visible = True
                    Lbl_P205.Visible = True
                    Lbl_P218.Visible = True
                    Lbl_P231.Visible = True
                    Lbl_P244.Visible = True
                    Lbl_P257.Visible = True
                    Lbl_P270.Visible = True
                    Lbl_P283.Visible = True
                    Lbl_P296.Visible = True
                    Lbl_P309.Visible = True

                    Lbl_PT127.Visible = True
                    Lbl_PT140.Visible = True
                    Lbl_PT153.Visible = True
                    Lbl_PT166.Visible = True
                    Lbl_PT179.Visible = True
                    Lbl_PT192.Visible = True
                    Lbl_PT205.Visible = True
                    Lbl_PT218.Visible = True
                    Lbl_PT231.Visible = True
                    Lbl_PT244.Visible = True
                    Lbl_PT257.Visible = True
                    Lbl_PT270.Visible = True
                    Lbl_PT283.Visible = True
                    Lbl_PT296.Visible = True
                    Lbl_PT309.Visible = True
                Else
                    Lbl_Set003.Visible = False
                    Lbl_003.Visible = False
                    Lbl_T003.Visible = False

                    Lbl_PSet127.Visible = False
                    Lbl_PSet140.Visible = False
                    Lbl_PSet153.Visible = False
                    Lbl_PSet166.Visible = False
                    Lbl_PSet179.Visible = False
                    Lbl_PSet192.Visible = False
                    Lbl_PSet205.Visible = False
                    Lbl_PSet218.Visible = False
                    Lbl_PSet231.Visible = False
                    Lbl_PSet244.Visible = False
                    Lbl_PSet257.Visible = False
                    Lbl_PSet270.Visible = False
                    Lbl_PSet283.Visible = False
                    Lbl_PSet296.Visible = False
                    Lbl_PSet309.Visible = False

                    Lbl_P127.Visible = False
                    Lbl_P140.Visible = False
                    Lbl_P153.Visible = False
                    Lbl_P166.Visible = False
                    Lbl_P179.Visible = False
                    Lbl_P192.Visible = False
                    Lbl_P205.Visible = False
                    Lbl_P218.Visible = False
                    Lbl_P231.Visible = False
                    Lbl_P244.Visible = False
                    Lbl_P257.Visible = False
                    Lbl_P270.Visible = False
                    Lbl_P283.Visible = False
                    Lbl_P296.Visible = False
                    Lbl_P309.Visible = False

                    Lbl_PT127.Visible = False
                    Lbl_PT140.Visible = False
                    Lbl_PT153.Visible = False
                    Lbl_PT166.Visible = False
                    Lbl_PT179.Visible = False
                    Lbl_PT192.Visible = False
                    Lbl_PT205.Visible = False
                    Lbl_PT218.Visible = False
                    Lbl_PT231.Visible = False
                    Lbl_PT244.Visible = False
                    Lbl_PT257.Visible = False
                    Lbl_PT270.Visible = False
                    Lbl_PT283.Visible = False
                    Lbl_PT296.Visible = False
                    Lbl_PT309.Visible = False
                End If
                ' 0 marks event 1 as shown, which is enough on its own to make ItemDisplay1 show
                ' GrbAlarm.
                EVTOperation(0) = 0
        End Select

    End Sub


#End Region

    ''' <summary>
    ''' The event input settings (rows 40 to 43) are shown only with the event input option
    ''' (bit &amp;H1 of MonOPUSE, as MemorySet and the EI lamps read it) and the remote settings
    ''' (rows 80 to 83) only with the remote option (bit &amp;H800, as the REM button).
    ''' </summary>
    Public Sub ItemDisplay3(ByVal DevNo As Integer)
        ' Each group's visibility is assigned straight from its bit test, so one call both shows
        ' and hides. For example, MonOPUSE = &H801 shows both groups, and &H800 shows only
        ' GrbExternal.
        GrbEVTIn.Visible = (MonOPUSE(DevNo) And &H1) = &H1
        GrbExternal.Visible = (MonOPUSE(DevNo) And &H800) = &H800
    End Sub

End Class
