' Shows or hides a fixed set of form labels for one device number, and records the outcome in
' EVTOperation(2). EVT3Display reads three per-device values in a set order: ACx15A(DevNo) first,
' then the bit of value 4 in MonOPUSE(DevNo), and only then the setting SetData(DevNo, 46). The
' labels form a 046 pair, a first group (055 to 057, 006 and the columns 130 to 312) and a second
' group (007 and the columns 131 to 313). The second group is visible only when the first one is.
' Every path writes EVTOperation(2), leaving 0 only when the first group is shown and 1 otherwise.
Partial Public Class MainDisp
    Inherits System.Windows.Forms.Form

#Region "表示データ(EVTモード対応)"
    ''' <summary>
    ''' EVT3の表示設定を行います
    ''' </summary>
    Public Sub EVT3Display(ByVal DevNo As Integer)
        ' Checked before MonOPUSE, so when ACx15A(DevNo) is 1 neither the bit test nor
        ' SetData(DevNo, 46) is read. DevNo must be a valid index for ACx15A, MonOPUSE and
        ' SetData. The method changes only Visible flags and EVTOperation(2), never label text.
        ' This branch hides both groups but does not touch Lbl_Set046 or Lbl_046, so those two
        ' keep whatever visibility an earlier call or the form designer gave them.
        If ACx15A(DevNo) = 1 Then
            ' The first group starts with the 055 to 057 setting labels and their value labels;
            ' the T prefix covers only 055 and 056 here and in every other branch.
            Lbl_Set046.Visible = False
            Lbl_046.Visible = False
            Lbl_Set055.Visible = False
            Lbl_Set056.Visible = False
            Lbl_Set057.Visible = False
            Lbl_055.Visible = False
            Lbl_056.Visible = False
            Lbl_057.Visible = False
            Lbl_T055.Visible = False
            Lbl_T056.Visible = False
            ' The 006 trio leads the 130-based column block of the first group, and it is shown
            ' and hidden together with it on every path.
            Lbl_Set006.Visible = False
            Lbl_006.Visible = False
            Lbl_T006.Visible = False
            ' Column labels run in steps of 13 from 130 to 312, which gives 15 columns because
            ' (312 - 130) / 13 = 14 steps. Each column has a PSet, a P and a PT label, so this
            ' block holds 45 labels.
            Lbl_PSet130.Visible = False
            Lbl_PSet143.Visible = False
            Lbl_PSet156.Visible = False
            Lbl_PSet169.Visible = False
            Lbl_PSet182.Visible = False
            Lbl_PSet195.Visible = False
            Lbl_PSet208.Visible = False
            Lbl_PSet221.Visible = False
            Lbl_PSet234.Visible = False
            Lbl_PSet247.Visible = False
            Lbl_PSet260.Visible = False
            Lbl_PSet273.Visible = False
            Lbl_PSet286.Visible = False
            Lbl_PSet299.Visible = False
            Lbl_PSet312.Visible = False
            Lbl_P130.Visible = False
            Lbl_P143.Visible = False
            Lbl_P156.Visible = False
            Lbl_P169.Visible = False
            Lbl_P182.Visible = False
            Lbl_P195.Visible = False
            Lbl_P208.Visible = False
            Lbl_P221.Visible = False
            Lbl_P234.Visible = False
            Lbl_P247.Visible = False
            Lbl_P260.Visible = False
            Lbl_P273.Visible = False
            Lbl_P286.Visible = False
            Lbl_P299.Visible = False
            Lbl_P312.Visible = False
            ' The PT labels complete each column, and on every path all three labels of one column
            ' get the same Visible value.
            Lbl_PT130.Visible = False
            Lbl_PT143.Visible = False
            Lbl_PT156.Visible = False
            Lbl_PT169.Visible = False
            Lbl_PT182.Visible = False
            Lbl_PT195.Visible = False
            Lbl_PT208.Visible = False
            Lbl_PT221.Visible = False
            Lbl_PT234.Visible = False
            Lbl_PT247.Visible = False
            Lbl_PT260.Visible = False
            Lbl_PT273.Visible = False
            Lbl_PT286.Visible = False
            Lbl_PT299.Visible = False
            Lbl_PT312.Visible = False
            ' The second group mirrors the first one number higher: 007 instead of 006, and
            ' columns 131 to 313 in the same steps of 13.
            Lbl_Set007.Visible = False
            Lbl_007.Visible = False
            Lbl_T007.Visible = False
            ' Same three-label pattern as the first group, again 15 columns, since 131 + 13 × 14 =
            ' 313.
            Lbl_PSet131.Visible = False
            Lbl_PSet144.Visible = False
            Lbl_PSet157.Visible = False
            Lbl_PSet170.Visible = False
            Lbl_PSet183.Visible = False
            Lbl_PSet196.Visible = False
            Lbl_PSet209.Visible = False
            Lbl_PSet222.Visible = False
            Lbl_PSet235.Visible = False
            Lbl_PSet248.Visible = False
            Lbl_PSet261.Visible = False
            Lbl_PSet274.Visible = False
            Lbl_PSet287.Visible = False
            Lbl_PSet300.Visible = False
            Lbl_PSet313.Visible = False
            Lbl_P131.Visible = False
            Lbl_P144.Visible = False
            Lbl_P157.Visible = False
            Lbl_P170.Visible = False
            Lbl_P183.Visible = False
            Lbl_P196.Visible = False
            Lbl_P209.Visible = False
            Lbl_P222.Visible = False
            Lbl_P235.Visible = False
            Lbl_P248.Visible = False
            Lbl_P261.Visible = False
            Lbl_P274.Visible = False
            Lbl_P287.Visible = False
            Lbl_P300.Visible = False
            Lbl_P313.Visible = False
            Lbl_PT131.Visible = False
            Lbl_PT144.Visible = False
            Lbl_PT157.Visible = False
            Lbl_PT170.Visible = False
            Lbl_PT183.Visible = False
            Lbl_PT196.Visible = False
            Lbl_PT209.Visible = False
            Lbl_PT222.Visible = False
            Lbl_PT235.Visible = False
            Lbl_PT248.Visible = False
            Lbl_PT261.Visible = False
            Lbl_PT274.Visible = False
            Lbl_PT287.Visible = False
            Lbl_PT300.Visible = False
            Lbl_PT313.Visible = False
            ' Set to 1 on every path that hides the first group; the Case Else path below is the
            ' only place that writes 0.
            EVTOperation(2) = 1
        ElseIf (MonOPUSE(DevNo) And 4) = 4 Then
            ' Reached only when ACx15A(DevNo) is not 1 and MonOPUSE(DevNo) has the bit of value 4
            ' set. For example 6 And 4 = 4 takes this branch, while 3 And 4 = 0 falls through to
            ' the final Else. The 046 pair is shown here whatever SetData(DevNo, 46) holds.
            Lbl_Set046.Visible = True
            Lbl_046.Visible = True
            ' SetData(DevNo, 46) alone decides between hiding both groups and showing the first
            ' one. The second index is fixed at 46, so only the device number varies between
            ' calls.
            Select Case (SetData(DevNo, 46))
                ' Matches 0 or any value from UP through 19 inclusive; every value outside both
                ' goes to Case Else.
                Case (0), (UP) To (19)
                    ' Hides both groups with the same lists as the ACx15A branch, while the 046
                    ' pair set just above stays visible.
                    Lbl_Set055.Visible = False
                    Lbl_Set056.Visible = False
                    Lbl_Set057.Visible = False
                    Lbl_055.Visible = False
                    Lbl_056.Visible = False
                    Lbl_057.Visible = False
                    Lbl_T055.Visible = False
                    Lbl_T056.Visible = False
                    Lbl_Set006.Visible = False
                    Lbl_006.Visible = False
                    Lbl_T006.Visible = False
                    Lbl_PSet130.Visible = False
                    Lbl_PSet143.Visible = False
                    Lbl_PSet156.Visible = False
                    Lbl_PSet169.Visible = False
                    Lbl_PSet182.Visible = False
                    Lbl_PSet195.Visible = False
                    Lbl_PSet208.Visible = False
                    Lbl_PSet221.Visible = False
                    Lbl_PSet234.Visible = False
                    Lbl_PSet247.Visible = False
                    Lbl_PSet260.Visible = False
                    Lbl_PSet273.Visible = False
                    Lbl_PSet286.Visible = False
                    Lbl_PSet299.Visible = False
                    Lbl_PSet312.Visible = False
                    Lbl_P130.Visible = False
                    Lbl_P143.Visible = False
                    Lbl_P156.Visible = False
                    Lbl_P169.Visible = False
                    Lbl_P182.Visible = False
                    Lbl_P195.Visible = False
                    Lbl_P208.Visible = False
                    Lbl_P221.Visible = False
                    Lbl_P234.Visible = False
                    Lbl_P247.Visible = False
                    Lbl_P260.Visible = False
                    Lbl_P273.Visible = False
                    Lbl_P286.Visible = False
                    Lbl_P299.Visible = False
                    Lbl_P312.Visible = False
                    Lbl_PT130.Visible = False
                    Lbl_PT143.Visible = False
                    Lbl_PT156.Visible = False
                    Lbl_PT169.Visible = False
                    Lbl_PT182.Visible = False
                    Lbl_PT195.Visible = False
                    Lbl_PT208.Visible = False
                    Lbl_PT221.Visible = False
                    Lbl_PT234.Visible = False
                    Lbl_PT247.Visible = False
                    Lbl_PT260.Visible = False
                    Lbl_PT273.Visible = False
                    Lbl_PT286.Visible = False
                    Lbl_PT299.Visible = False
                    Lbl_PT312.Visible = False
                    Lbl_Set007.Visible = False
                    Lbl_007.Visible = False
                    Lbl_T007.Visible = False
                    Lbl_PSet131.Visible = False
                    Lbl_PSet144.Visible = False
                    Lbl_PSet157.Visible = False
                    Lbl_PSet170.Visible = False
                    Lbl_PSet183.Visible = False
                    Lbl_PSet196.Visible = False
                    Lbl_PSet209.Visible = False
                    Lbl_PSet222.Visible = False
                    Lbl_PSet235.Visible = False
                    Lbl_PSet248.Visible = False
                    Lbl_PSet261.Visible = False
                    Lbl_PSet274.Visible = False
                    Lbl_PSet287.Visible = False
                    Lbl_PSet300.Visible = False
                    Lbl_PSet313.Visible = False
                    Lbl_P131.Visible = False
                    Lbl_P144.Visible = False
                    Lbl_P157.Visible = False
                    Lbl_P170.Visible = False
                    Lbl_P183.Visible = False
                    Lbl_P196.Visible = False
                    Lbl_P209.Visible = False
                    Lbl_P222.Visible = False
                    Lbl_P235.Visible = False
                    Lbl_P248.Visible = False
                    Lbl_P261.Visible = False
                    Lbl_P274.Visible = False
                    Lbl_P287.Visible = False
                    Lbl_P300.Visible = False
                    Lbl_P313.Visible = False
                    Lbl_PT131.Visible = False
                    Lbl_PT144.Visible = False
                    Lbl_PT157.Visible = False
                    Lbl_PT170.Visible = False
                    Lbl_PT183.Visible = False
                    Lbl_PT196.Visible = False
                    Lbl_PT209.Visible = False
                    Lbl_PT222.Visible = False
                    Lbl_PT235.Visible = False
                    Lbl_PT248.Visible = False
                    Lbl_PT261.Visible = False
                    Lbl_PT274.Visible = False
                    Lbl_PT287.Visible = False
                    Lbl_PT300.Visible = False
                    Lbl_PT313.Visible = False
                    ' Matches the other hiding paths, so EVTOperation(2) reads 1 whenever the
                    ' first group is not displayed.
                    EVTOperation(2) = 1
                ' Any value that is neither 0 nor in UP through 19 makes the first group visible.
                ' The If further down then decides the second group.
                Case Else
                    Lbl_Set055.Visible = True
                    Lbl_Set056.Visible = True
                    Lbl_Set057.Visible = True
                    Lbl_055.Visible = True
                    Lbl_056.Visible = True
                    Lbl_057.Visible = True
                    Lbl_T055.Visible = True
                    Lbl_T056.Visible = True
                    ' The 006 trio is shown with the 055 to 057 labels, so the whole first group
                    ' changes together.
                    Lbl_Set006.Visible = True
                    Lbl_006.Visible = True
                    Lbl_T006.Visible = True
                    ' Shows all 45 column labels of the first group: 15 columns, each with a PSet,
                    ' a P and a PT label.
                    Lbl_PSet130.Visible = True
                    Lbl_PSet143.Visible = True
                    Lbl_PSet156.Visible = True
                    Lbl_PSet169.Visible = True
                    Lbl_PSet182.Visible = True
                    Lbl_PSet195.Visible = True
                    Lbl_PSet208.Visible = True
                    Lbl_PSet221.Visible = True
                    Lbl_PSet234.Visible = True
                    Lbl_PSet247.Visible = True
                    Lbl_PSet260.Visible = True
                    Lbl_PSet273.Visible = True
                    Lbl_PSet286.Visible = True
                    Lbl_PSet299.Visible = True
                    Lbl_PSet312.Visible = True
                    Lbl_P130.Visible = True
                    Lbl_P143.Visible = True
                    Lbl_P156.Visible = True
                    Lbl_P169.Visible = True
                    Lbl_P182.Visible = True
                    Lbl_P195.Visible = True
                    Lbl_P208.Visible = True
                    Lbl_P221.Visible = True
                    Lbl_P234.Visible = True
                    Lbl_P247.Visible = True
                    Lbl_P260.Visible = True
                    Lbl_P273.Visible = True
                    Lbl_P286.Visible = True
                    Lbl_P299.Visible = True
                    Lbl_P312.Visible = True
                    Lbl_PT130.Visible = True
                    Lbl_PT143.Visible = True
                    Lbl_PT156.Visible = True
                    Lbl_PT169.Visible = True
                    Lbl_PT182.Visible = True
                    Lbl_PT195.Visible = True
                    Lbl_PT208.Visible = True
                    Lbl_PT221.Visible = True
                    Lbl_PT234.Visible = True
                    Lbl_PT247.Visible = True
                    Lbl_PT260.Visible = True
                    Lbl_PT273.Visible = True
                    Lbl_PT286.Visible = True
                    Lbl_PT299.Visible = True
                    Lbl_PT312.Visible = True
                    ' 0 is written only here, after the first group has been made visible.
                    EVTOperation(2) = 0
                    ' Only values that already missed Case 0 and UP To 19 reach this test. So 4 or
                    ' 6 show the second group only when they fall outside those cases. Any match
                    ' among 4, 6 and EVT5 shows the second group; anything else hides it.
                    If (SetData(DevNo, 46) = 4 Or SetData(DevNo, 46) = 6 Or SetData(DevNo, 46) = EVT5) Then
                        ' The second group is shown only together with the first; no path makes it
                        ' visible while the first group is hidden.
                        Lbl_Set007.Visible = True
                        Lbl_007.Visible = True
                        Lbl_T007.Visible = True
                        ' Each 131-based column sits one number above a column of the first group,
                        ' such as 144 beside 143, and both are now visible.
                        Lbl_PSet131.Visible = True
                        Lbl_PSet144.Visible = True
                        Lbl_PSet157.Visible = True
                        Lbl_PSet170.Visible = True
                        Lbl_PSet183.Visible = True
                        Lbl_PSet196.Visible = True
                        Lbl_PSet209.Visible = True
                        Lbl_PSet222.Visible = True
                        Lbl_PSet235.Visible = True
                        Lbl_PSet248.Visible = True
                        Lbl_PSet261.Visible = True
                        Lbl_PSet274.Visible = True
                        Lbl_PSet287.Visible = True
                        Lbl_PSet300.Visible = True
                        Lbl_PSet313.Visible = True
                        Lbl_P131.Visible = True
                        Lbl_P144.Visible = True
                        Lbl_P157.Visible = True
                        Lbl_P170.Visible = True
                        Lbl_P183.Visible = True
                        Lbl_P196.Visible = True
                        Lbl_P209.Visible = True
                        Lbl_P222.Visible = True
                        Lbl_P235.Visible = True
                        Lbl_P248.Visible = True
                        Lbl_P261.Visible = True
                        Lbl_P274.Visible = True
                        Lbl_P287.Visible = True
                        Lbl_P300.Visible = True
                        Lbl_P313.Visible = True
                        Lbl_PT131.Visible = True
                        Lbl_PT144.Visible = True
                        Lbl_PT157.Visible = True
                        Lbl_PT170.Visible = True
                        Lbl_PT183.Visible = True
                        Lbl_PT196.Visible = True
                        Lbl_PT209.Visible = True
                        Lbl_PT222.Visible = True
                        Lbl_PT235.Visible = True
                        Lbl_PT248.Visible = True
                        Lbl_PT261.Visible = True
                        Lbl_PT274.Visible = True
                        Lbl_PT287.Visible = True
                        Lbl_PT300.Visible = True
                        Lbl_PT313.Visible = True
                    Else
                        ' Hidden explicitly rather than left alone. If SetData(DevNo, 46) moves
                        ' away from 4, 6 or EVT5 on a later call, this clears labels that an
                        ' earlier call displayed.
                        Lbl_Set007.Visible = False
                        Lbl_007.Visible = False
                        Lbl_T007.Visible = False
                        Lbl_PSet131.Visible = False
                        Lbl_PSet144.Visible = False
                        Lbl_PSet157.Visible = False
                        Lbl_PSet170.Visible = False
                        Lbl_PSet183.Visible = False
                        Lbl_PSet196.Visible = False
                        Lbl_PSet209.Visible = False
                        Lbl_PSet222.Visible = False
                        Lbl_PSet235.Visible = False
                        Lbl_PSet248.Visible = False
                        Lbl_PSet261.Visible = False
                        Lbl_PSet274.Visible = False
                        Lbl_PSet287.Visible = False
                        Lbl_PSet300.Visible = False
                        Lbl_PSet313.Visible = False
                        Lbl_P131.Visible = False
                        Lbl_P144.Visible = False
                        Lbl_P157.Visible = False
                        Lbl_P170.Visible = False
                        Lbl_P183.Visible = False
                        Lbl_P196.Visible = False
                        Lbl_P209.Visible = False
                        Lbl_P222.Visible = False
                        Lbl_P235.Visible = False
                        Lbl_P248.Visible = False
                        Lbl_P261.Visible = False
                        Lbl_P274.Visible = False
                        Lbl_P287.Visible = False
                        Lbl_P300.Visible = False
                        Lbl_P313.Visible = False
                        Lbl_PT131.Visible = False
                        Lbl_PT144.Visible = False
                        Lbl_PT157.Visible = False
                        Lbl_PT170.Visible = False
                        Lbl_PT183.Visible = False
                        Lbl_PT196.Visible = False
                        Lbl_PT209.Visible = False
                        Lbl_PT222.Visible = False
                        Lbl_PT235.Visible = False
                        Lbl_PT248.Visible = False
                        Lbl_PT261.Visible = False
                        Lbl_PT274.Visible = False
                        Lbl_PT287.Visible = False
                        Lbl_PT300.Visible = False
                        Lbl_PT313.Visible = False
                    End If
            End Select
        Else
            ' Reached when ACx15A(DevNo) is not 1 and MonOPUSE(DevNo) lacks the bit of value 4.
            ' Unlike the ACx15A branch, this one also hides the 046 pair.
            Lbl_Set046.Visible = False
            Lbl_046.Visible = False
            ' The hide lists are written out separately in each branch. A label added to either
            ' group must be listed in every branch, or it keeps its previous visibility on the
            ' paths that omit it.
            Lbl_Set055.Visible = False
            Lbl_Set056.Visible = False
            Lbl_Set057.Visible = False
            Lbl_055.Visible = False
            Lbl_056.Visible = False
            Lbl_057.Visible = False
            Lbl_T055.Visible = False
            Lbl_T056.Visible = False
            Lbl_Set006.Visible = False
            Lbl_006.Visible = False
            Lbl_T006.Visible = False
            Lbl_PSet130.Visible = False
            Lbl_PSet143.Visible = False
            Lbl_PSet156.Visible = False
            Lbl_PSet169.Visible = False
            Lbl_PSet182.Visible = False
            Lbl_PSet195.Visible = False
            Lbl_PSet208.Visible = False
            Lbl_PSet221.Visible = False
            Lbl_PSet234.Visible = False
            Lbl_PSet247.Visible = False
            Lbl_PSet260.Visible = False
            Lbl_PSet273.Visible = False
            Lbl_PSet286.Visible = False
            Lbl_PSet299.Visible = False
            Lbl_PSet312.Visible = False
            Lbl_P130.Visible = False
            Lbl_P143.Visible = False
            Lbl_P156.Visible = False
            Lbl_P169.Visible = False
            Lbl_P182.Visible = False
            Lbl_P195.Visible = False
            Lbl_P208.Visible = False
            Lbl_P221.Visible = False
            Lbl_P234.Visible = False
            Lbl_P247.Visible = False
            Lbl_P260.Visible = False
            Lbl_P273.Visible = False
            Lbl_P286.Visible = False
            Lbl_P299.Visible = False
            Lbl_P312.Visible = False
            Lbl_PT130.Visible = False
            Lbl_PT143.Visible = False
            Lbl_PT156.Visible = False
            Lbl_PT169.Visible = False
            Lbl_PT182.Visible = False
            Lbl_PT195.Visible = False
            Lbl_PT208.Visible = False
            Lbl_PT221.Visible = False
            Lbl_PT234.Visible = False
            Lbl_PT247.Visible = False
            Lbl_PT260.Visible = False
            Lbl_PT273.Visible = False
            Lbl_PT286.Visible = False
            Lbl_PT299.Visible = False
            Lbl_PT312.Visible = False
            ' Hides the second group as well, since the first group is hidden on this path.
            Lbl_Set007.Visible = False
            Lbl_007.Visible = False
            Lbl_T007.Visible = False
            Lbl_PSet131.Visible = False
            Lbl_PSet144.Visible = False
            Lbl_PSet157.Visible = False
            Lbl_PSet170.Visible = False
            Lbl_PSet183.Visible = False
            Lbl_PSet196.Visible = False
            Lbl_PSet209.Visible = False
            Lbl_PSet222.Visible = False
            Lbl_PSet235.Visible = False
            Lbl_PSet248.Visible = False
            Lbl_PSet261.Visible = False
            Lbl_PSet274.Visible = False
            Lbl_PSet287.Visible = False
            Lbl_PSet300.Visible = False
            Lbl_PSet313.Visible = False
            Lbl_P131.Visible = False
            Lbl_P144.Visible = False
            Lbl_P157.Visible = False
            Lbl_P170.Visible = False
            Lbl_P183.Visible = False
            Lbl_P196.Visible = False
            Lbl_P209.Visible = False
            Lbl_P222.Visible = False
            Lbl_P235.Visible = False
            Lbl_P248.Visible = False
            Lbl_P261.Visible = False
            Lbl_P274.Visible = False
            Lbl_P287.Visible = False
            Lbl_P300.Visible = False
            Lbl_P313.Visible = False
            Lbl_PT131.Visible = False
            Lbl_PT144.Visible = False
            Lbl_PT157.Visible = False
            Lbl_PT170.Visible = False
            Lbl_PT183.Visible = False
            Lbl_PT196.Visible = False
            Lbl_PT209.Visible = False
            Lbl_PT222.Visible = False
            Lbl_PT235.Visible = False
            Lbl_PT248.Visible = False
            Lbl_PT261.Visible = False
            Lbl_PT274.Visible = False
            Lbl_PT287.Visible = False
            Lbl_PT300.Visible = False
            Lbl_PT313.Visible = False
            ' Written after all labels are hidden, like the other hiding paths, so EVTOperation(2)
            ' ends at 1 here.
            EVTOperation(2) = 1
        End If
    End Sub
#End Region

End Class
