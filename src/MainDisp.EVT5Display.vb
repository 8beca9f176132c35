' Shows or hides the operation-command label groups on the MainDisp form for one car, using two
' per-car values in ACx_INT: a use bit in MonOPUSE and the command value in SetData(DevNo, 48). If
' the bit is clear, or the first Select Case branch matches the command value, every label this
' method handles is hidden and EVTOperation(4) is set to 1. Otherwise the 061–063/010 group and
' its 134–316 label column are shown, and EVTOperation(4) is set to 0. The 011 group and its
' 135–317 column appear only for command values 4, 6 or EVT5. Every path sets Visible on every
' label it handles, so the result depends only on the current data and repeated calls give the
' same screen.
Option Strict Off
Option Explicit On
Partial Public Class MainDisp
	Inherits System.Windows.Forms.Form

    '運転指令整備用

#Region "Sub EVT5Display"
    '*******************************************************************************
    '機　能:指令条件項目表示（運転指令）
    '関　数:Sub EVT5Display(ByVal DevNo As Integer)
    '引　数:DevNo  : 号車
    '戻り値:無し
    '機　能:運転指令項目を設定に応じて表示・非表示にする。
    '*******************************************************************************

    '運転指令表示
    Public Sub EVT5Display(ByVal DevNo As Integer)
        '運転指令48
        If (ACx_INT.MonOPUSE(DevNo) And &H10) = &H10 Then
            ' Only bit &H10 of MonOPUSE decides whether command 48 is displayed, and other bits
            ' are ignored. For example, &H13 And &H10 gives &H10, so the labels show, while &H0F
            ' And &H10 gives 0 and the Else branch further down hides everything. The two
            ' command-48 labels stay visible in both Select Case branches below, so the operator
            ' still sees the command value when its detail groups are hidden.
            Lbl_Set048.Visible = True
            Lbl_048.Visible = True
            ' Select Case tries its cases in order and stops at the first match. Any value not
            ' matched by the first case, including values such as 4, 6 or EVT5, falls to Case
            ' Else, and only there are the detail groups shown.
            Select Case ACx_INT.SetData(DevNo, 48)
                '0:処理なし
                'ハイタッチ準備〜ハイタッチ終了の指令時は、ハイタッチ中表示せず
                Case 0, UP To 19
                    ' This branch hides every detail label that Case Else can show, so a screen
                    ' left over from an earlier command is fully cleared. If a label is added to
                    ' Case Else, it must also be hidden here and in the outer Else branch, or it
                    ' will stay on screen after the command changes.
                    Lbl_Set061.Visible = False
                    Lbl_Set062.Visible = False
                    Lbl_Set063.Visible = False
                    Lbl_061.Visible = False
                    Lbl_062.Visible = False
                    Lbl_063.Visible = False
                    Lbl_T061.Visible = False
                    Lbl_T062.Visible = False
                    ' The 010 group is hidden together with its PSet/P/PT column. That column is
                    ' numbered 134, 147, …, 316 in steps of 13, which gives 15 rows (134 + 13 × 14
                    ' = 316), and it has three labels per row.
                    Lbl_Set010.Visible = False
                    Lbl_010.Visible = False
                    Lbl_T010.Visible = False
                    Lbl_PSet134.Visible = False
                    Lbl_PSet147.Visible = False
                    Lbl_PSet160.Visible = False
                    Lbl_PSet173.Visible = False
                    Lbl_PSet186.Visible = False
                    Lbl_PSet199.Visible = False
                    Lbl_PSet212.Visible = False
                    Lbl_PSet225.Visible = False
                    Lbl_PSet238.Visible = False
                    Lbl_PSet251.Visible = False
                    Lbl_PSet264.Visible = False
                    Lbl_PSet277.Visible = False
                    Lbl_PSet290.Visible = False
                    Lbl_PSet303.Visible = False
                    Lbl_PSet316.Visible = False
                    Lbl_P134.Visible = False
                    Lbl_P147.Visible = False
                    Lbl_P160.Visible = False
                    Lbl_P173.Visible = False
                    Lbl_P186.Visible = False
                    Lbl_P199.Visible = False
                    Lbl_P212.Visible = False
                    Lbl_P225.Visible = False
                    Lbl_P238.Visible = False
                    Lbl_P251.Visible = False
                    Lbl_P264.Visible = False
                    Lbl_P277.Visible = False
                    Lbl_P290.Visible = False
                    Lbl_P303.Visible = False
                    Lbl_P316.Visible = False
                    Lbl_PT134.Visible = False
                    Lbl_PT147.Visible = False
                    Lbl_PT160.Visible = False
                    Lbl_PT173.Visible = False
                    Lbl_PT186.Visible = False
                    Lbl_PT199.Visible = False
                    Lbl_PT212.Visible = False
                    Lbl_PT225.Visible = False
                    Lbl_PT238.Visible = False
                    Lbl_PT251.Visible = False
                    Lbl_PT264.Visible = False
                    Lbl_PT277.Visible = False
                    Lbl_PT290.Visible = False
                    Lbl_PT303.Visible = False
                    Lbl_PT316.Visible = False

                    ' The 011 group and its column, 135 to 317 in steps of 13 with 15 rows, are
                    ' cleared here as well. Without this, a value of 4, 6 or EVT5 on an earlier
                    ' call would leave them showing after the command moves into this case.
                    Lbl_Set011.Visible = False
                    Lbl_011.Visible = False
                    Lbl_T011.Visible = False
                    Lbl_PSet135.Visible = False
                    Lbl_PSet148.Visible = False
                    Lbl_PSet161.Visible = False
                    Lbl_PSet174.Visible = False
                    Lbl_PSet187.Visible = False
                    Lbl_PSet200.Visible = False
                    Lbl_PSet213.Visible = False
                    Lbl_PSet226.Visible = False
                    Lbl_PSet239.Visible = False
                    Lbl_PSet252.Visible = False
                    Lbl_PSet265.Visible = False
                    Lbl_PSet278.Visible = False
                    Lbl_PSet291.Visible = False
                    Lbl_PSet304.Visible = False
                    Lbl_PSet317.Visible = False
                    Lbl_P135.Visible = False
                    Lbl_P148.Visible = False
                    Lbl_P161.Visible = False
                    Lbl_P174.Visible = False
                    Lbl_P187.Visible = False
                    Lbl_P200.Visible = False
                    Lbl_P213.Visible = False
                    Lbl_P226.Visible = False
                    Lbl_P239.Visible = False
                    Lbl_P252.Visible = False
                    Lbl_P265.Visible = False
                    Lbl_P278.Visible = False
                    Lbl_P291.Visible = False
                    Lbl_P304.Visible = False
                    Lbl_P317.Visible = False
                    Lbl_PT135.Visible = False
                    Lbl_PT148.Visible = False
                    Lbl_PT161.Visible = False
                    Lbl_PT174.Visible = False
                    Lbl_PT187.Visible = False
                    Lbl_PT200.Visible = False
                    Lbl_PT213.Visible = False
                    Lbl_PT226.Visible = False
                    Lbl_PT239.Visible = False
                    Lbl_PT252.Visible = False
                    Lbl_PT265.Visible = False
                    Lbl_PT278.Visible = False
                    Lbl_PT291.Visible = False
                    Lbl_PT304.Visible = False
                    Lbl_PT317.Visible = False
                    ' EVTOperation(4) records the result of this method: 1 when the command-48
                    ' detail groups are hidden and 0 when they are shown. Both hiding paths set it
                    ' to 1, so it stays consistent with what the screen shows.
                    EVTOperation(4) = 1
                Case Else
                    ' Here the first detail group is always shown: 061–063 with its two T labels,
                    ' 010, and the full 134–316 column. Which 011 labels appear is decided
                    ' separately below.
                    Lbl_Set061.Visible = True
                    Lbl_Set062.Visible = True
                    Lbl_Set063.Visible = True
                    Lbl_061.Visible = True
                    Lbl_062.Visible = True
                    Lbl_063.Visible = True
                    Lbl_T061.Visible = True
                    Lbl_T062.Visible = True
                    Lbl_Set010.Visible = True
                    Lbl_010.Visible = True
                    Lbl_T010.Visible = True
                    Lbl_PSet134.Visible = True
                    Lbl_PSet147.Visible = True
                    Lbl_PSet160.Visible = True
                    Lbl_PSet173.Visible = True
                    Lbl_PSet186.Visible = True
                    Lbl_PSet199.Visible = True
                    Lbl_PSet212.Visible = True
                    Lbl_PSet225.Visible = True
                    Lbl_PSet238.Visible = True
                    Lbl_PSet251.Visible = True
                    Lbl_PSet264.Visible = True
                    Lbl_PSet277.Visible = True
                    Lbl_PSet290.Visible = True
                    Lbl_PSet303.Visible = True
                    Lbl_PSet316.Visible = True
                    Lbl_P134.Visible = True
                    Lbl_P147.Visible = True
                    Lbl_P160.Visible = True
                    Lbl_P173.Visible = True
                    Lbl_P186.Visible = True
                    Lbl_P199.Visible = True
                    Lbl_P212.Visible = True
                    Lbl_P225.Visible = True
                    Lbl_P238.Visible = True
                    Lbl_P251.Visible = True
                    Lbl_P264.Visible = True
                    Lbl_P277.Visible = True
                    Lbl_P290.Visible = True
                    Lbl_P303.Visible = True
                    Lbl_P316.Visible = True
                    Lbl_PT134.Visible = True
                    Lbl_PT147.Visible = True
                    Lbl_PT160.Visible = True
                    Lbl_PT173.Visible = True
                    Lbl_PT186.Visible = True
                    Lbl_PT199.Visible = True
                    Lbl_PT212.Visible = True
                    Lbl_PT225.Visible = True
                    Lbl_PT238.Visible = True
                    Lbl_PT251.Visible = True
                    Lbl_PT264.Visible = True
                    Lbl_PT277.Visible = True
                    Lbl_PT290.Visible = True
                    Lbl_PT303.Visible = True
                    Lbl_PT316.Visible = True
                    ' This flag is cleared only on this path, where the detail labels are visible.
                    ' It is written after the labels change, so once the method returns the flag
                    ' and the screen agree.
                    EVTOperation(4) = 0

                    ' Or on Boolean operands evaluates all three comparisons and does not stop
                    ' early. This makes no difference here, because each comparison only reads
                    ' SetData. For example, a value of 6 makes the second comparison True and
                    ' shows the 011 group, while a value of 5 that is not equal to EVT5 goes to
                    ' the Else branch and hides it.
                    If ACx_INT.SetData(DevNo, 48) = 4 Or _
                        ACx_INT.SetData(DevNo, 48) = 6 Or _
                        ACx_INT.SetData(DevNo, 48) = EVT5 Then
                        ' These are the 011 labels plus the matching second column, 135 to 317,
                        ' which sits one number above each 010 row (134 + 1 = 135, 316 + 1 = 317).
                        ' The column is shown only together with the 011 group.
                        Lbl_Set011.Visible = True
                        Lbl_011.Visible = True
                        Lbl_T011.Visible = True
                        Lbl_PSet135.Visible = True
                        Lbl_PSet148.Visible = True
                        Lbl_PSet161.Visible = True
                        Lbl_PSet174.Visible = True
                        Lbl_PSet187.Visible = True
                        Lbl_PSet200.Visible = True
                        Lbl_PSet213.Visible = True
                        Lbl_PSet226.Visible = True
                        Lbl_PSet239.Visible = True
                        Lbl_PSet252.Visible = True
                        Lbl_PSet265.Visible = True
                        Lbl_PSet278.Visible = True
                        Lbl_PSet291.Visible = True
                        Lbl_PSet304.Visible = True
                        Lbl_PSet317.Visible = True
                        Lbl_P135.Visible = True
                        Lbl_P148.Visible = True
                        Lbl_P161.Visible = True
                        Lbl_P174.Visible = True
                        Lbl_P187.Visible = True
                        Lbl_P200.Visible = True
                        Lbl_P213.Visible = True
                        Lbl_P226.Visible = True
                        Lbl_P239.Visible = True
                        Lbl_P252.Visible = True
                        Lbl_P265.Visible = True
                        Lbl_P278.Visible = True
                        Lbl_P291.Visible = True
                        Lbl_P304.Visible = True
                        Lbl_P317.Visible = True
                        Lbl_PT135.Visible = True
                        Lbl_PT148.Visible = True
                        Lbl_PT161.Visible = True
                        Lbl_PT174.Visible = True
                        Lbl_PT187.Visible = True
                        Lbl_PT200.Visible = True
                        Lbl_PT213.Visible = True
                        Lbl_PT226.Visible = True
                        Lbl_PT239.Visible = True
                        Lbl_PT252.Visible = True
                        Lbl_PT265.Visible = True
                        Lbl_PT278.Visible = True
                        Lbl_PT291.Visible = True
                        Lbl_PT304.Visible = True
                        Lbl_PT317.Visible = True

                    Else
                        ' The 011 labels are hidden explicitly instead of keeping their previous
                        ' state. Without this, switching from 4 to a value that shows only the
                        ' first group would leave the 011 column on screen.
                        Lbl_Set011.Visible = False
                        Lbl_011.Visible = False
                        Lbl_T011.Visible = False
                        Lbl_PSet135.Visible = False
                        Lbl_PSet148.Visible = False
                        Lbl_PSet161.Visible = False
                        Lbl_PSet174.Visible = False
                        Lbl_PSet187.Visible = False
                        Lbl_PSet200.Visible = False
                        Lbl_PSet213.Visible = False
                        Lbl_PSet226.Visible = False
                        Lbl_PSet239.Visible = False
                        Lbl_PSet252.Visible = False
                        Lbl_PSet265.Visible = False
                        Lbl_PSet278.Visible = False
                        Lbl_PSet291.Visible = False
                        Lbl_PSet304.Visible = False
                        Lbl_PSet317.Visible = False
                        Lbl_P135.Visible = False
                        Lbl_P148.Visible = False
                        Lbl_P161.Visible = False
                        Lbl_P174.Visible = False
                        Lbl_P187.Visible = False
                        Lbl_P200.Visible = False
                        Lbl_P213.Visible = False
                        Lbl_P226.Visible = False
                        Lbl_P239.Visible = False
                        Lbl_P252.Visible = False
                        Lbl_P265.Visible = False
                        Lbl_P278.Visible = False
                        Lbl_P291.Visible = False
                        Lbl_P304.Visible = False
                        Lbl_P317.Visible = False
                        Lbl_PT135.Visible = False
                        Lbl_PT148.Visible = False
                        Lbl_PT161.Visible = False
                        Lbl_PT174.Visible = False
                        Lbl_PT187.Visible = False
                        Lbl_PT200.Visible = False
                        Lbl_PT213.Visible = False
                        Lbl_PT226.Visible = False
                        Lbl_PT239.Visible = False
                        Lbl_PT252.Visible = False
                        Lbl_PT265.Visible = False
                        Lbl_PT278.Visible = False
                        Lbl_PT291.Visible = False
                        Lbl_PT304.Visible = False
                        Lbl_PT317.Visible = False
                    End If
            End Select
        Else
            ' When the MonOPUSE bit is clear, the command-48 labels themselves are hidden, which
            ' Case 0 does not do. The rest of this branch repeats the full hide list of the first
            ' case, so the two lists must be kept identical when labels change.
            Lbl_Set048.Visible = False
            Lbl_048.Visible = False
            ' The first detail group and its 134–316 column are hidden in the same order as in the
            ' first case. This keeps the two hide lists easy to compare line by line.
            Lbl_Set061.Visible = False
            Lbl_Set062.Visible = False
            Lbl_Set063.Visible = False
            Lbl_061.Visible = False
            Lbl_062.Visible = False
            Lbl_063.Visible = False
            Lbl_T061.Visible = False
            Lbl_T062.Visible = False
            Lbl_Set010.Visible = False
            Lbl_010.Visible = False
            Lbl_T010.Visible = False
            Lbl_PSet134.Visible = False
            Lbl_PSet147.Visible = False
            Lbl_PSet160.Visible = False
            Lbl_PSet173.Visible = False
            Lbl_PSet186.Visible = False
            Lbl_PSet199.Visible = False
            Lbl_PSet212.Visible = False
            Lbl_PSet225.Visible = False
            Lbl_PSet238.Visible = False
            Lbl_PSet251.Visible = False
            Lbl_PSet264.Visible = False
            Lbl_PSet277.Visible = False
            Lbl_PSet290.Visible = False
            Lbl_PSet303.Visible = False
            Lbl_PSet316.Visible = False
            Lbl_P134.Visible = False
            Lbl_P147.Visible = False
            Lbl_P160.Visible = False
            Lbl_P173.Visible = False
            Lbl_P186.Visible = False
            Lbl_P199.Visible = False
            Lbl_P212.Visible = False
            Lbl_P225.Visible = False
            Lbl_P238.Visible = False
            Lbl_P251.Visible = False
            Lbl_P264.Visible = False
            Lbl_P277.Visible = False
            Lbl_P290.Visible = False
            Lbl_P303.Visible = False
            Lbl_P316.Visible = False
            Lbl_PT134.Visible = False
            Lbl_PT147.Visible = False
            Lbl_PT160.Visible = False
            Lbl_PT173.Visible = False
            Lbl_PT186.Visible = False
            Lbl_PT199.Visible = False
            Lbl_PT212.Visible = False
            Lbl_PT225.Visible = False
            Lbl_PT238.Visible = False
            Lbl_PT251.Visible = False
            Lbl_PT264.Visible = False
            Lbl_PT277.Visible = False
            Lbl_PT290.Visible = False
            Lbl_PT303.Visible = False
            Lbl_PT316.Visible = False

            ' The 011 group and its 135–317 column are hidden here too, so no detail label for
            ' command 48 stays visible once the use bit is turned off.
            Lbl_Set011.Visible = False
            Lbl_011.Visible = False
            Lbl_T011.Visible = False
            Lbl_PSet135.Visible = False
            Lbl_PSet148.Visible = False
            Lbl_PSet161.Visible = False
            Lbl_PSet174.Visible = False
            Lbl_PSet187.Visible = False
            Lbl_PSet200.Visible = False
            Lbl_PSet213.Visible = False
            Lbl_PSet226.Visible = False
            Lbl_PSet239.Visible = False
            Lbl_PSet252.Visible = False
            Lbl_PSet265.Visible = False
            Lbl_PSet278.Visible = False
            Lbl_PSet291.Visible = False
            Lbl_PSet304.Visible = False
            Lbl_PSet317.Visible = False
            Lbl_P135.Visible = False
            Lbl_P148.Visible = False
            Lbl_P161.Visible = False
            Lbl_P174.Visible = False
            Lbl_P187.Visible = False
            Lbl_P200.Visible = False
            Lbl_P213.Visible = False
            Lbl_P226.Visible = False
            Lbl_P239.Visible = False
            Lbl_P252.Visible = False
            Lbl_P265.Visible = False
            Lbl_P278.Visible = False
            Lbl_P291.Visible = False
            Lbl_P304.Visible = False
            Lbl_P317.Visible = False
            Lbl_PT135.Visible = False
            Lbl_PT148.Visible = False
            Lbl_PT161.Visible = False
            Lbl_PT174.Visible = False
            Lbl_PT187.Visible = False
            Lbl_PT200.Visible = False
            Lbl_PT213.Visible = False
            Lbl_PT226.Visible = False
            Lbl_PT239.Visible = False
            Lbl_PT252.Visible = False
            Lbl_PT265.Visible = False
            Lbl_PT278.Visible = False
            Lbl_PT291.Visible = False
            Lbl_PT304.Visible = False
            Lbl_PT317.Visible = False
            ' As in the first case, 1 marks the hidden state, so whoever reads EVTOperation(4)
            ' sees the same result whether the bit was off or the command value fell in the first
            ' case.
            EVTOperation(4) = 1
        End If
    End Sub

#End Region

End Class
