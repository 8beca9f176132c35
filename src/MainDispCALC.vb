' Sets the visibility of a fixed block of event labels on the MainDisp form for one device, then
' writes a flag saying whether the step fields ended up shown. The decision uses three per-device
' values read from ACx_INT, tested in this order: ACx15A, bit 1 of MonOPUSE, and the value at
' SetData index 45. The labels fall into three groups: a step-count pair, a first series that
' shows for most step counts, and a second series that shows only for a few. The outcome goes to
' EVTOperation(1) so it can be read after the call returns.
Partial Public Class MainDisp
    Inherits System.Windows.Forms.Form

    '----------------  Define  Local Const  ------------------

    ' ------------------ Define Variables ------------------

    ''' <summary>
    ''' Shows or hides the event fields for device DevNo and records the result in EVTOperation(1).
    ''' It writes 1 when the step fields are hidden and 0 when they are shown. Every path writes
    ''' EVTOperation(1), so the array must already be allocated with an upper bound of at least 1
    ''' before the first call. Every path also sets the Visible state of every step label. Because
    ''' of this, the result never depends on which device was shown before. A new label or branch
    ''' must keep that rule, or a stale visibility from the previous device carries over.
    ''' </summary>
    Public Sub EVT2Display(ByVal DevNo As Integer)

        ' This test runs before the option bit and the step count are read. When ACx15A is 1 for
        ' this device, neither of those is consulted, and everything is hidden, including the step
        ' count fields.
        If (ACx_INT.ACx15A(DevNo) = 1) Then
            ' The full-hide list covers 106 labels in a fixed order. First come the step-count
            ' pair and the eleven labels tied to the first series, then three rows of fifteen for
            ' that series. Next come the three labels tied to the second series and its three rows
            ' of fifteen. The option-clear branch further down hides the very same 106, so a label
            ' added to the form must go into both lists.
            Lbl_Set045.Visible = False
            Lbl_045.Visible = False
            ' The 052, 053 and 054 group has three Set labels and three plain labels but only two
            ' T labels. Every branch that touches this group names the same eight labels.
            Lbl_Set052.Visible = False
            Lbl_Set053.Visible = False
            Lbl_Set054.Visible = False
            Lbl_052.Visible = False
            Lbl_053.Visible = False
            Lbl_054.Visible = False
            Lbl_T052.Visible = False
            Lbl_T053.Visible = False
            ' The 004 trio travels with the first series in every branch. It is shown in Case Else
            ' and hidden wherever that series is hidden.
            Lbl_Set004.Visible = False
            Lbl_004.Visible = False
            Lbl_T004.Visible = False
            ' The suffixes in this row climb by 13 from 128 to 310. Because (310 - 128) / 13 = 14
            ' steps, the row holds fifteen labels.
            Lbl_PSet128.Visible = False
            Lbl_PSet141.Visible = False
            Lbl_PSet154.Visible = False
            Lbl_PSet167.Visible = False
            Lbl_PSet180.Visible = False
            Lbl_PSet193.Visible = False
            Lbl_PSet206.Visible = False
            Lbl_PSet219.Visible = False
            Lbl_PSet232.Visible = False
            Lbl_PSet245.Visible = False
            Lbl_PSet258.Visible = False
            Lbl_PSet271.Visible = False
            Lbl_PSet284.Visible = False
            Lbl_PSet297.Visible = False
            Lbl_PSet310.Visible = False
            ' Same fifteen suffixes as the PSet row above, so the three rows of the first series
            ' line up suffix for suffix.
            Lbl_P128.Visible = False
            Lbl_P141.Visible = False
            Lbl_P154.Visible = False
            Lbl_P167.Visible = False
            Lbl_P180.Visible = False
            Lbl_P193.Visible = False
            Lbl_P206.Visible = False
            Lbl_P219.Visible = False
            Lbl_P232.Visible = False
            Lbl_P245.Visible = False
            Lbl_P258.Visible = False
            Lbl_P271.Visible = False
            Lbl_P284.Visible = False
            Lbl_P297.Visible = False
            Lbl_P310.Visible = False
            ' Third row of the first series. After it, that series is complete at 56 labels:
            ' eleven header labels and 45 row labels.
            Lbl_PT128.Visible = False
            Lbl_PT141.Visible = False
            Lbl_PT154.Visible = False
            Lbl_PT167.Visible = False
            Lbl_PT180.Visible = False
            Lbl_PT193.Visible = False
            Lbl_PT206.Visible = False
            Lbl_PT219.Visible = False
            Lbl_PT232.Visible = False
            Lbl_PT245.Visible = False
            Lbl_PT258.Visible = False
            Lbl_PT271.Visible = False
            Lbl_PT284.Visible = False
            Lbl_PT297.Visible = False
            Lbl_PT310.Visible = False
            ' The second series starts here. Its trio uses 005, and its rows use suffixes one
            ' higher than the first series, from 129 to 311.
            Lbl_Set005.Visible = False
            Lbl_005.Visible = False
            Lbl_T005.Visible = False
            ' Fifteen PSet labels, 129, 142 and onward by 13 up to 311, mirroring the first series
            ' row for row.
            Lbl_PSet129.Visible = False
            Lbl_PSet142.Visible = False
            Lbl_PSet155.Visible = False
            Lbl_PSet168.Visible = False
            Lbl_PSet181.Visible = False
            Lbl_PSet194.Visible = False
            Lbl_PSet207.Visible = False
            Lbl_PSet220.Visible = False
            Lbl_PSet233.Visible = False
            Lbl_PSet246.Visible = False
            Lbl_PSet259.Visible = False
            Lbl_PSet272.Visible = False
            Lbl_PSet285.Visible = False
            Lbl_PSet298.Visible = False
            Lbl_PSet311.Visible = False
            ' Same suffixes as the PSet row of the second series.
            Lbl_P129.Visible = False
            Lbl_P142.Visible = False
            Lbl_P155.Visible = False
            Lbl_P168.Visible = False
            Lbl_P181.Visible = False
            Lbl_P194.Visible = False
            Lbl_P207.Visible = False
            Lbl_P220.Visible = False
            Lbl_P233.Visible = False
            Lbl_P246.Visible = False
            Lbl_P259.Visible = False
            Lbl_P272.Visible = False
            Lbl_P285.Visible = False
            Lbl_P298.Visible = False
            Lbl_P311.Visible = False
            ' Last row of the second series, which totals 48 labels: three in its trio and 45 in
            ' its rows.
            Lbl_PT129.Visible = False
            Lbl_PT142.Visible = False
            Lbl_PT155.Visible = False
            Lbl_PT168.Visible = False
            Lbl_PT181.Visible = False
            Lbl_PT194.Visible = False
            Lbl_PT207.Visible = False
            Lbl_PT220.Visible = False
            Lbl_PT233.Visible = False
            Lbl_PT246.Visible = False
            Lbl_PT259.Visible = False
            Lbl_PT272.Visible = False
            Lbl_PT285.Visible = False
            Lbl_PT298.Visible = False
            ' Last label of the full list. By this point the branch has set 106 Visible
            ' properties: the step-count pair, 56 first-series labels and 48 second-series labels.
            Lbl_PT311.Visible = False
            ' Value 1 goes with the hidden state here and in the other branches that hide all step
            ' fields.
            EVTOperation(1) = 1
        Else

            ' Only bit 1 of MonOPUSE (&H2) is tested, and the other bits are ignored. For example,
            ' 3 And &H2 = 2, so the fields are shown. With 1 And &H2 = 0, everything is hidden, as
            ' in the outer Else.
            If ((ACx_INT.MonOPUSE(DevNo) And &H2) = &H2) Then
                ' These two labels are set before the Select, so they stay visible in both Case
                ' branches. Only the step fields depend on the step count.
                Lbl_Set045.Visible = True
                ' These two labels are written only outside the Select, so no case needs to repeat
                ' them. A new case added to the Select would also find them shown.
                Lbl_045.Visible = True

                ' SetData(DevNo, 45) is read again in the If inside Case Else. A value that
                ' changes between reads is not guarded against here. Examples: a value of 5 shows
                ' only the 128-310 series, a value of 6 shows both series, and a value of 15 hides
                ' both series.
                Select Case ACx_INT.SetData(DevNo, 45)                                  'EVTﾊﾟﾗﾒｰﾀ'段数指定'
                    ' This matches 0 and 13 to 19, because UP is 13. These values hide both series
                    ' while the step count labels stay shown.
                    Case 0, UP To 19
                        ' This case hides the 56-label first series followed by the 48-label
                        ' second series. These are the same two groups that Case Else sets one way
                        ' or the other, so between the two cases every label of both series gets
                        ' an explicit value.
                        Lbl_Set052.Visible = False
                        Lbl_Set053.Visible = False
                        Lbl_Set054.Visible = False
                        Lbl_052.Visible = False
                        Lbl_053.Visible = False
                        Lbl_054.Visible = False
                        Lbl_T052.Visible = False
                        Lbl_T053.Visible = False
                        ' The 004 trio is hidden together with the 052-054 group, matching how
                        ' Case Else shows them together.
                        Lbl_Set004.Visible = False
                        Lbl_004.Visible = False
                        Lbl_T004.Visible = False
                        ' The upper bound of the range is inclusive. For example, 19 lands in this
                        ' case and hides both series, while 20 falls through to Case Else and
                        ' shows the first series.
                        Lbl_PSet128.Visible = False
                        Lbl_PSet141.Visible = False
                        Lbl_PSet154.Visible = False
                        Lbl_PSet167.Visible = False
                        Lbl_PSet180.Visible = False
                        Lbl_PSet193.Visible = False
                        Lbl_PSet206.Visible = False
                        Lbl_PSet219.Visible = False
                        Lbl_PSet232.Visible = False
                        Lbl_PSet245.Visible = False
                        Lbl_PSet258.Visible = False
                        Lbl_PSet271.Visible = False
                        Lbl_PSet284.Visible = False
                        Lbl_PSet297.Visible = False
                        Lbl_PSet310.Visible = False
                        ' Middle row of the first series, hidden along with its PSet and PT
                        ' neighbours.
                        Lbl_P128.Visible = False
                        Lbl_P141.Visible = False
                        Lbl_P154.Visible = False
                        Lbl_P167.Visible = False
                        Lbl_P180.Visible = False
                        Lbl_P193.Visible = False
                        Lbl_P206.Visible = False
                        Lbl_P219.Visible = False
                        Lbl_P232.Visible = False
                        Lbl_P245.Visible = False
                        Lbl_P258.Visible = False
                        Lbl_P271.Visible = False
                        Lbl_P284.Visible = False
                        Lbl_P297.Visible = False
                        Lbl_P310.Visible = False
                        ' PT row of the first series. Once it is hidden, all 56 first-series
                        ' labels are off.
                        Lbl_PT128.Visible = False
                        Lbl_PT141.Visible = False
                        Lbl_PT154.Visible = False
                        Lbl_PT167.Visible = False
                        Lbl_PT180.Visible = False
                        Lbl_PT193.Visible = False
                        Lbl_PT206.Visible = False
                        Lbl_PT219.Visible = False
                        Lbl_PT232.Visible = False
                        Lbl_PT245.Visible = False
                        Lbl_PT258.Visible = False
                        Lbl_PT271.Visible = False
                        Lbl_PT284.Visible = False
                        Lbl_PT297.Visible = False
                        Lbl_PT310.Visible = False
                        ' The second series is hidden here without the 4, 6 or EVT5 test that Case
                        ' Else applies. Only the values 4, 6 and 12 can show this series, and none
                        ' of them falls in 0 or 13 to 19.
                        Lbl_Set005.Visible = False
                        Lbl_005.Visible = False
                        Lbl_T005.Visible = False
                        Lbl_PSet129.Visible = False
                        Lbl_PSet142.Visible = False
                        Lbl_PSet155.Visible = False
                        Lbl_PSet168.Visible = False
                        Lbl_PSet181.Visible = False
                        Lbl_PSet194.Visible = False
                        Lbl_PSet207.Visible = False
                        Lbl_PSet220.Visible = False
                        Lbl_PSet233.Visible = False
                        Lbl_PSet246.Visible = False
                        Lbl_PSet259.Visible = False
                        Lbl_PSet272.Visible = False
                        Lbl_PSet285.Visible = False
                        Lbl_PSet298.Visible = False
                        Lbl_PSet311.Visible = False
                        ' Middle row of the second series, hidden to match the PSet and PT rows
                        ' around it.
                        Lbl_P129.Visible = False
                        Lbl_P142.Visible = False
                        Lbl_P155.Visible = False
                        Lbl_P168.Visible = False
                        Lbl_P181.Visible = False
                        Lbl_P194.Visible = False
                        Lbl_P207.Visible = False
                        Lbl_P220.Visible = False
                        Lbl_P233.Visible = False
                        Lbl_P246.Visible = False
                        Lbl_P259.Visible = False
                        Lbl_P272.Visible = False
                        Lbl_P285.Visible = False
                        Lbl_P298.Visible = False
                        Lbl_P311.Visible = False
                        ' PT row of the second series, the last row this case hides.
                        Lbl_PT129.Visible = False
                        Lbl_PT142.Visible = False
                        Lbl_PT155.Visible = False
                        Lbl_PT168.Visible = False
                        Lbl_PT181.Visible = False
                        Lbl_PT194.Visible = False
                        Lbl_PT207.Visible = False
                        Lbl_PT220.Visible = False
                        Lbl_PT233.Visible = False
                        Lbl_PT246.Visible = False
                        Lbl_PT259.Visible = False
                        Lbl_PT272.Visible = False
                        Lbl_PT285.Visible = False
                        Lbl_PT298.Visible = False
                        ' Last hidden label of this case. The flag is written only after all 104
                        ' labels of both series are hidden, while the step-count pair stays shown
                        ' from before the Select.
                        Lbl_PT311.Visible = False
                        ' This is the same value as in the branches where the option is absent or
                        ' ACx15A is 1, so code reading EVTOperation(1) cannot tell these cases
                        ' apart.
                        EVTOperation(1) = 1
                    ' This branch is reached by 1 to 12, by 20 and above, and by negative values.
                    ' All of them show the 128-310 series and set EVTOperation(1) to 0.
                    Case Else
                        ' Case Else makes the 56-label first series visible without any further
                        ' test, then decides the second series on its own. As a result, the first
                        ' series is visible for every value that reaches here. Windows Forms
                        ' controls must be changed on the thread that created them, so a caller on
                        ' another thread has to marshal the call first.
                        Lbl_Set052.Visible = True
                        Lbl_Set053.Visible = True
                        Lbl_Set054.Visible = True
                        Lbl_052.Visible = True
                        Lbl_053.Visible = True
                        Lbl_054.Visible = True
                        Lbl_T052.Visible = True
                        Lbl_T053.Visible = True
                        Lbl_Set004.Visible = True
                        Lbl_004.Visible = True
                        Lbl_T004.Visible = True
                        ' Trace with SetData 1: 1 is neither 0 nor within 13 to 19, so execution
                        ' lands here and these fifteen PSet labels are shown. Because 1 is not 4,
                        ' 6 or 12, the second series is hidden further down.
                        Lbl_PSet128.Visible = True
                        Lbl_PSet141.Visible = True
                        Lbl_PSet154.Visible = True
                        Lbl_PSet167.Visible = True
                        Lbl_PSet180.Visible = True
                        Lbl_PSet193.Visible = True
                        Lbl_PSet206.Visible = True
                        Lbl_PSet219.Visible = True
                        Lbl_PSet232.Visible = True
                        Lbl_PSet245.Visible = True
                        Lbl_PSet258.Visible = True
                        Lbl_PSet271.Visible = True
                        Lbl_PSet284.Visible = True
                        Lbl_PSet297.Visible = True
                        Lbl_PSet310.Visible = True
                        ' P row of the first series, shown for the same values as the PSet row
                        ' above.
                        Lbl_P128.Visible = True
                        Lbl_P141.Visible = True
                        Lbl_P154.Visible = True
                        Lbl_P167.Visible = True
                        Lbl_P180.Visible = True
                        Lbl_P193.Visible = True
                        Lbl_P206.Visible = True
                        Lbl_P219.Visible = True
                        Lbl_P232.Visible = True
                        Lbl_P245.Visible = True
                        Lbl_P258.Visible = True
                        Lbl_P271.Visible = True
                        Lbl_P284.Visible = True
                        Lbl_P297.Visible = True
                        Lbl_P310.Visible = True
                        ' PT row of the first series, the last row made visible before the flag is
                        ' written.
                        Lbl_PT128.Visible = True
                        Lbl_PT141.Visible = True
                        Lbl_PT154.Visible = True
                        Lbl_PT167.Visible = True
                        Lbl_PT180.Visible = True
                        Lbl_PT193.Visible = True
                        Lbl_PT206.Visible = True
                        Lbl_PT219.Visible = True
                        Lbl_PT232.Visible = True
                        Lbl_PT245.Visible = True
                        Lbl_PT258.Visible = True
                        Lbl_PT271.Visible = True
                        Lbl_PT284.Visible = True
                        Lbl_PT297.Visible = True
                        ' Last label of the first series. The flag is written right after it and
                        ' before the second-series test, so its value never depends on that test.
                        Lbl_PT310.Visible = True
                        ' This is the only assignment of 0 in the method. It happens exactly when
                        ' the 128-310 series is made visible.
                        EVTOperation(1) = 0

                        ' The second series is shown only for 4, 6 and EVT5, which is 12. For
                        ' example, 5 or 20 reach this point but hide the 129-311 series. Or
                        ' evaluates all three comparisons, so SetData is read three times.
                        If ACx_INT.SetData(DevNo, 45) = 4 Or ACx_INT.SetData(DevNo, 45) = 6 Or ACx_INT.SetData(DevNo, 45) = EVT5 Then    'EVTイベントパラメータ45'段数 '
                            ' Trace with ACx15A 0, MonOPUSE 2 and SetData 12. 2 And &H2 gives 2,
                            ' 12 is outside 0 and 13 to 19, and 12 equals EVT5, so both series end
                            ' up shown and the flag is 0.
                            Lbl_Set005.Visible = True
                            Lbl_005.Visible = True
                            Lbl_T005.Visible = True
                            ' These rows appear together with the 005 trio. Because this block
                            ' sits inside Case Else, any value that shows them has already shown
                            ' the first series.
                            Lbl_PSet129.Visible = True
                            Lbl_PSet142.Visible = True
                            Lbl_PSet155.Visible = True
                            Lbl_PSet168.Visible = True
                            Lbl_PSet181.Visible = True
                            Lbl_PSet194.Visible = True
                            Lbl_PSet207.Visible = True
                            Lbl_PSet220.Visible = True
                            Lbl_PSet233.Visible = True
                            Lbl_PSet246.Visible = True
                            Lbl_PSet259.Visible = True
                            Lbl_PSet272.Visible = True
                            Lbl_PSet285.Visible = True
                            Lbl_PSet298.Visible = True
                            Lbl_PSet311.Visible = True
                            ' P row of the second series, 129 to 311, shown for the values 4, 6
                            ' and 12 only.
                            Lbl_P129.Visible = True
                            Lbl_P142.Visible = True
                            Lbl_P155.Visible = True
                            Lbl_P168.Visible = True
                            Lbl_P181.Visible = True
                            Lbl_P194.Visible = True
                            Lbl_P207.Visible = True
                            Lbl_P220.Visible = True
                            Lbl_P233.Visible = True
                            Lbl_P246.Visible = True
                            Lbl_P259.Visible = True
                            Lbl_P272.Visible = True
                            Lbl_P285.Visible = True
                            Lbl_P298.Visible = True
                            Lbl_P311.Visible = True
                            ' PT row of the second series. After it, all 48 second-series labels
                            ' are visible.
                            Lbl_PT129.Visible = True
                            Lbl_PT142.Visible = True
                            Lbl_PT155.Visible = True
                            Lbl_PT168.Visible = True
                            Lbl_PT181.Visible = True
                            Lbl_PT194.Visible = True
                            Lbl_PT207.Visible = True
                            Lbl_PT220.Visible = True
                            Lbl_PT233.Visible = True
                            Lbl_PT246.Visible = True
                            Lbl_PT259.Visible = True
                            Lbl_PT272.Visible = True
                            Lbl_PT285.Visible = True
                            Lbl_PT298.Visible = True
                            ' Last label of the shown second series. The If ends right after, and
                            ' the flag keeps the 0 written before the test.
                            Lbl_PT311.Visible = True
                        Else
                            ' This hides the 129-311 series explicitly rather than leaving it as
                            ' it was. Without it, moving from a step count of 6 to 5 would leave
                            ' the second series on screen.
                            Lbl_Set005.Visible = False
                            ' Trace with SetData 8: Case Else shows the first series and sets the
                            ' flag to 0. Then 8 fails all three equality tests, so this block
                            ' hides the 48 second-series labels while the first series stays up.
                            Lbl_005.Visible = False
                            Lbl_T005.Visible = False
                            Lbl_PSet129.Visible = False
                            Lbl_PSet142.Visible = False
                            Lbl_PSet155.Visible = False
                            Lbl_PSet168.Visible = False
                            Lbl_PSet181.Visible = False
                            Lbl_PSet194.Visible = False
                            Lbl_PSet207.Visible = False
                            Lbl_PSet220.Visible = False
                            Lbl_PSet233.Visible = False
                            Lbl_PSet246.Visible = False
                            Lbl_PSet259.Visible = False
                            Lbl_PSet272.Visible = False
                            Lbl_PSet285.Visible = False
                            Lbl_PSet298.Visible = False
                            Lbl_PSet311.Visible = False
                            ' P row of the second series, hidden in step with the PSet and PT
                            ' rows.
                            Lbl_P129.Visible = False
                            Lbl_P142.Visible = False
                            Lbl_P155.Visible = False
                            Lbl_P168.Visible = False
                            Lbl_P181.Visible = False
                            Lbl_P194.Visible = False
                            Lbl_P207.Visible = False
                            Lbl_P220.Visible = False
                            Lbl_P233.Visible = False
                            Lbl_P246.Visible = False
                            Lbl_P259.Visible = False
                            Lbl_P272.Visible = False
                            Lbl_P285.Visible = False
                            Lbl_P298.Visible = False
                            Lbl_P311.Visible = False
                            ' PT row of the second series, the last row hidden when the step count
                            ' is not 4, 6 or 12.
                            Lbl_PT129.Visible = False
                            Lbl_PT142.Visible = False
                            Lbl_PT155.Visible = False
                            Lbl_PT168.Visible = False
                            Lbl_PT181.Visible = False
                            Lbl_PT194.Visible = False
                            Lbl_PT207.Visible = False
                            Lbl_PT220.Visible = False
                            Lbl_PT233.Visible = False
                            Lbl_PT246.Visible = False
                            Lbl_PT259.Visible = False
                            Lbl_PT272.Visible = False
                            Lbl_PT285.Visible = False
                            Lbl_PT298.Visible = False
                            ' Last label of this Else block. After it, both the Select and the
                            ' option-bit If end without touching the flag again.
                            Lbl_PT311.Visible = False
                        End If
                End Select
            Else
                ' When the option bit is clear, even the step count labels are hidden, unlike the
                ' 0 and 13-19 case, where they stay shown.
                Lbl_Set045.Visible = False
                ' Trace with ACx15A 0 and MonOPUSE 4: 4 And &H2 is 0, so this branch runs whatever
                ' the step count is. It hides the same 106 labels as the ACx15A branch.
                Lbl_045.Visible = False
                Lbl_Set052.Visible = False
                Lbl_Set053.Visible = False
                Lbl_Set054.Visible = False
                Lbl_052.Visible = False
                Lbl_053.Visible = False
                Lbl_054.Visible = False
                Lbl_T052.Visible = False
                Lbl_T053.Visible = False
                Lbl_Set004.Visible = False
                Lbl_004.Visible = False
                Lbl_T004.Visible = False
                ' First-series PSet row, 128 to 310, hidden as in the ACx15A branch.
                Lbl_PSet128.Visible = False
                Lbl_PSet141.Visible = False
                Lbl_PSet154.Visible = False
                Lbl_PSet167.Visible = False
                Lbl_PSet180.Visible = False
                Lbl_PSet193.Visible = False
                Lbl_PSet206.Visible = False
                Lbl_PSet219.Visible = False
                Lbl_PSet232.Visible = False
                Lbl_PSet245.Visible = False
                Lbl_PSet258.Visible = False
                Lbl_PSet271.Visible = False
                Lbl_PSet284.Visible = False
                Lbl_PSet297.Visible = False
                Lbl_PSet310.Visible = False
                Lbl_P128.Visible = False
                Lbl_P141.Visible = False
                Lbl_P154.Visible = False
                Lbl_P167.Visible = False
                Lbl_P180.Visible = False
                Lbl_P193.Visible = False
                Lbl_P206.Visible = False
                Lbl_P219.Visible = False
                Lbl_P232.Visible = False
                Lbl_P245.Visible = False
                Lbl_P258.Visible = False
                Lbl_P271.Visible = False
                Lbl_P284.Visible = False
                Lbl_P297.Visible = False
                Lbl_P310.Visible = False
                ' First-series PT row. After it, the first series and its eleven header labels are
                ' all hidden.
                Lbl_PT128.Visible = False
                Lbl_PT141.Visible = False
                Lbl_PT154.Visible = False
                Lbl_PT167.Visible = False
                Lbl_PT180.Visible = False
                Lbl_PT193.Visible = False
                Lbl_PT206.Visible = False
                Lbl_PT219.Visible = False
                Lbl_PT232.Visible = False
                Lbl_PT245.Visible = False
                Lbl_PT258.Visible = False
                Lbl_PT271.Visible = False
                Lbl_PT284.Visible = False
                Lbl_PT297.Visible = False
                Lbl_PT310.Visible = False
                ' The second series starts here with its 005 trio, ordered the same way as in the
                ' ACx15A list.
                Lbl_Set005.Visible = False
                Lbl_005.Visible = False
                Lbl_T005.Visible = False
                Lbl_PSet129.Visible = False
                Lbl_PSet142.Visible = False
                Lbl_PSet155.Visible = False
                Lbl_PSet168.Visible = False
                Lbl_PSet181.Visible = False
                Lbl_PSet194.Visible = False
                Lbl_PSet207.Visible = False
                Lbl_PSet220.Visible = False
                Lbl_PSet233.Visible = False
                Lbl_PSet246.Visible = False
                Lbl_PSet259.Visible = False
                Lbl_PSet272.Visible = False
                Lbl_PSet285.Visible = False
                Lbl_PSet298.Visible = False
                Lbl_PSet311.Visible = False
                ' P row of the second series, hidden like the rest of this branch.
                Lbl_P129.Visible = False
                Lbl_P142.Visible = False
                Lbl_P155.Visible = False
                Lbl_P168.Visible = False
                Lbl_P181.Visible = False
                Lbl_P194.Visible = False
                Lbl_P207.Visible = False
                Lbl_P220.Visible = False
                Lbl_P233.Visible = False
                Lbl_P246.Visible = False
                Lbl_P259.Visible = False
                Lbl_P272.Visible = False
                Lbl_P285.Visible = False
                Lbl_P298.Visible = False
                Lbl_P311.Visible = False
                ' PT row of the second series, the last row hidden before the flag is set.
                Lbl_PT129.Visible = False
                Lbl_PT142.Visible = False
                Lbl_PT155.Visible = False
                Lbl_PT168.Visible = False
                Lbl_PT181.Visible = False
                Lbl_PT194.Visible = False
                Lbl_PT207.Visible = False
                Lbl_PT220.Visible = False
                Lbl_PT233.Visible = False
                Lbl_PT246.Visible = False
                Lbl_PT259.Visible = False
                Lbl_PT272.Visible = False
                Lbl_PT285.Visible = False
                Lbl_PT298.Visible = False
                ' Last label of the option-clear list. Like the ACx15A list, it ends with the PT
                ' row of the second series, and the two lists must stay in step.
                Lbl_PT311.Visible = False
                ' This records the hidden state in the same way as the ACx15A branch and the 0 and
                ' 13-19 case.
                EVTOperation(1) = 1
            End If
        End If

    End Sub


End Class
