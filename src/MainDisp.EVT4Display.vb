' Shows or hides the labels of the form's parameter panel for one device, based on two stored
' values for that device: a mode word in MonOPUSE and setting 47 in SetData. EVT4Display reads bit
' 3 of the mode word first. If the bit is clear, every label it controls is hidden. If the bit is
' set, setting 47 picks one of three layouts: the 047 labels alone, the 047, 058 and 008 groups,
' or those groups plus the 009 group. It also writes EVTOperation(3): 1 when the 058 and 008
' groups end up hidden and 0 when they show, so code that reads that flag has to run after this
' method. Nothing besides Visible and that one flag is changed.
Imports ShinkoComm_V100.ACx
Imports ShinkoComm_V100.COMx

Partial Public Class MainDisp
    Inherits System.Windows.Forms.Form

#Region "パネル表示"

    ''' <summary>
    ''' パネル表示（RHx=EVT4）
    ''' </summary>
    ''' <param name="DevNo"></param>
    ''' <remarks></remarks>
    Public Sub EVT4Display(ByVal DevNo As Integer)

        ' Every path sets Visible on each label this method controls, so the result does not
        ' depend on what an earlier call showed for another device. A label added to one branch
        ' has to be set in every other branch as well. DevNo indexes both MonOPUSE and SetData and
        ' must be valid for both.
        Const MODE_RPM As Integer = 8       'Bit3

        'Control Mode
        If (MonOPUSE(DevNo) And MODE_RPM) = MODE_RPM Then
            ' These two stay visible whichever inner branch runs; only a clear mode bit hides
            ' them.
            Lbl_Set047.Visible = True
            ' Lbl_Set047 and Lbl_047 are the only labels whose visibility follows the mode bit
            ' alone. Setting 47 decides everything below, and it stays on screen whenever the bit
            ' is set, even when its value hides every other group.
            Lbl_047.Visible = True

            'RハS･Hold
            If (SetData(DevNo, 47) = 0) Or (SetData(DevNo, 47) >= UP) And (SetData(DevNo, 47) <= 19) Then
                ' Reached because And binds tighter than Or in VB, so the test reads as 0 Or (UP
                ' to 19). A value of 0 lands here, and so does any value from UP through 19. Any
                ' other value goes to Else, including one above 19 or one below UP that is not 0.
                ' VB's Or and And evaluate every operand without short-circuiting, so
                ' SetData(DevNo, 47) is read three times.
                Lbl_Set058.Visible = False
                Lbl_Set059.Visible = False
                Lbl_Set060.Visible = False
                Lbl_058.Visible = False
                Lbl_059.Visible = False
                Lbl_060.Visible = False
                ' The 058 group has eight labels, not nine: there is a T label for 058 and 059 but
                ' none for 060. The same eight names appear in the show branch and in the
                ' mode-clear branch.
                Lbl_T058.Visible = False
                Lbl_T059.Visible = False

                ' The 008 and 009 groups each have 15 labels per kind, numbered in steps of 13.
                ' That gives 132, 145 and so on up to 314 (132 + 13 × 14), and 133, 146 and so on
                ' up to 315. When a label is added or removed, the lists in every branch must
                ' change together.
                Lbl_Set008.Visible = False
                Lbl_008.Visible = False
                Lbl_T008.Visible = False
                ' Each group is written as a header triple (Set, plain and T) followed by three
                ' rows of 15 labels: PSet, P and PT. The three rows use the same numbers in the
                ' same order, so the blocks in different branches can be compared line by line.
                Lbl_PSet132.Visible = False
                Lbl_PSet145.Visible = False
                Lbl_PSet158.Visible = False
                Lbl_PSet171.Visible = False
                Lbl_PSet184.Visible = False
                Lbl_PSet197.Visible = False
                Lbl_PSet210.Visible = False
                Lbl_PSet223.Visible = False
                Lbl_PSet236.Visible = False
                Lbl_PSet249.Visible = False
                Lbl_PSet262.Visible = False
                Lbl_PSet275.Visible = False
                Lbl_PSet288.Visible = False
                Lbl_PSet301.Visible = False
                Lbl_PSet314.Visible = False
                ' The P row repeats the PSet numbers in the same order. Keeping this order in
                ' every place that sets the 008 group makes it quick to confirm that a label is
                ' set on each path.
                Lbl_P132.Visible = False
                Lbl_P145.Visible = False
                Lbl_P158.Visible = False
                Lbl_P171.Visible = False
                Lbl_P184.Visible = False
                Lbl_P197.Visible = False
                Lbl_P210.Visible = False
                Lbl_P223.Visible = False
                Lbl_P236.Visible = False
                Lbl_P249.Visible = False
                Lbl_P262.Visible = False
                Lbl_P275.Visible = False
                Lbl_P288.Visible = False
                Lbl_P301.Visible = False
                Lbl_P314.Visible = False


                ' The PT row completes the 008 group. After it, every 008 label is hidden, and the
                ' Else branch sets the same names to True in the same order.
                Lbl_PT132.Visible = False
                Lbl_PT145.Visible = False
                Lbl_PT158.Visible = False
                Lbl_PT171.Visible = False
                Lbl_PT184.Visible = False
                Lbl_PT197.Visible = False
                Lbl_PT210.Visible = False
                Lbl_PT223.Visible = False
                Lbl_PT236.Visible = False
                Lbl_PT249.Visible = False
                Lbl_PT262.Visible = False
                Lbl_PT275.Visible = False
                Lbl_PT288.Visible = False
                Lbl_PT301.Visible = False
                Lbl_PT314.Visible = False

                ' The 009 group is hidden here even though the nested test below could match,
                ' because 4, 6 and 12 never reach this branch.
                Lbl_Set009.Visible = False
                Lbl_009.Visible = False
                Lbl_T009.Visible = False
                ' Each 009 number is its 008 partner plus one: 132 pairs with 133, 145 with 146,
                ' and so on up to 314 with 315. The two groups can therefore be checked against
                ' each other entry by entry.
                Lbl_PSet133.Visible = False
                Lbl_PSet146.Visible = False
                Lbl_PSet159.Visible = False
                Lbl_PSet172.Visible = False
                Lbl_PSet185.Visible = False
                Lbl_PSet198.Visible = False
                Lbl_PSet211.Visible = False
                Lbl_PSet224.Visible = False
                Lbl_PSet237.Visible = False
                Lbl_PSet250.Visible = False
                Lbl_PSet263.Visible = False
                Lbl_PSet276.Visible = False
                Lbl_PSet289.Visible = False
                Lbl_PSet302.Visible = False
                Lbl_PSet315.Visible = False
                Lbl_P133.Visible = False
                Lbl_P146.Visible = False
                Lbl_P159.Visible = False
                Lbl_P172.Visible = False
                Lbl_P185.Visible = False
                Lbl_P198.Visible = False
                Lbl_P211.Visible = False
                Lbl_P224.Visible = False
                Lbl_P237.Visible = False
                Lbl_P250.Visible = False
                Lbl_P263.Visible = False
                Lbl_P276.Visible = False
                Lbl_P289.Visible = False
                Lbl_P302.Visible = False
                Lbl_P315.Visible = False

                ' After this last row, every label the method controls is False except the 047
                ' pair, so this branch shows setting 47 and nothing that depends on it.
                Lbl_PT133.Visible = False
                Lbl_PT146.Visible = False
                Lbl_PT159.Visible = False
                Lbl_PT172.Visible = False
                Lbl_PT185.Visible = False
                Lbl_PT198.Visible = False
                Lbl_PT211.Visible = False
                Lbl_PT224.Visible = False
                Lbl_PT237.Visible = False
                Lbl_PT250.Visible = False
                Lbl_PT263.Visible = False
                Lbl_PT276.Visible = False
                Lbl_PT289.Visible = False
                Lbl_PT302.Visible = False
                Lbl_PT315.Visible = False

                'ACxx動作モード（Control Mode）=1 のとき0以外を設定
                EVTOperation(3) = 1
            Else
                ' The 058 and 008 groups depend only on the outer test. They show for any value
                ' other than 0 and 13 to 19, whatever the 009 test below decides.
                Lbl_Set058.Visible = True
                ' Lbl_Set059 and Lbl_Set060 switch together with Lbl_Set058. No path shows one of
                ' the three without the others.
                Lbl_Set059.Visible = True
                Lbl_Set060.Visible = True
                Lbl_058.Visible = True
                Lbl_059.Visible = True
                Lbl_060.Visible = True
                Lbl_T058.Visible = True
                Lbl_T059.Visible = True

                ' The 008 group is switched on as a whole. No value of setting 47 shows only part
                ' of it.
                Lbl_Set008.Visible = True
                Lbl_008.Visible = True
                Lbl_T008.Visible = True
                Lbl_PSet132.Visible = True
                Lbl_PSet145.Visible = True
                Lbl_PSet158.Visible = True
                Lbl_PSet171.Visible = True
                Lbl_PSet184.Visible = True
                Lbl_PSet197.Visible = True
                Lbl_PSet210.Visible = True
                Lbl_PSet223.Visible = True
                Lbl_PSet236.Visible = True
                Lbl_PSet249.Visible = True
                Lbl_PSet262.Visible = True
                Lbl_PSet275.Visible = True
                Lbl_PSet288.Visible = True
                Lbl_PSet301.Visible = True
                Lbl_PSet314.Visible = True
                Lbl_P132.Visible = True
                Lbl_P145.Visible = True
                Lbl_P158.Visible = True
                Lbl_P171.Visible = True
                Lbl_P184.Visible = True
                Lbl_P197.Visible = True
                Lbl_P210.Visible = True
                Lbl_P223.Visible = True
                Lbl_P236.Visible = True
                Lbl_P249.Visible = True
                Lbl_P262.Visible = True
                Lbl_P275.Visible = True
                Lbl_P288.Visible = True
                Lbl_P301.Visible = True
                Lbl_P314.Visible = True


                ' With this row the 008 group is complete. The 047, 058 and 008 groups are now
                ' visible for any value that reached this branch, before setting 47 is tested
                ' again.
                Lbl_PT132.Visible = True
                Lbl_PT145.Visible = True
                Lbl_PT158.Visible = True
                Lbl_PT171.Visible = True
                Lbl_PT184.Visible = True
                Lbl_PT197.Visible = True
                Lbl_PT210.Visible = True
                Lbl_PT223.Visible = True
                Lbl_PT236.Visible = True
                Lbl_PT249.Visible = True
                Lbl_PT262.Visible = True
                Lbl_PT275.Visible = True
                Lbl_PT288.Visible = True
                Lbl_PT301.Visible = True
                Lbl_PT314.Visible = True

                ' Cleared before the 009 test, so it stays 0 whether or not the 009 group ends up
                ' visible.
                EVTOperation(3) = 0

                ' Only 4, 6 and 12 (EVT5) reach the 009 group here. Values 1 to 3, 5, 7 to 11 and
                ' 20 and above show the 058 and 008 groups but hide the 009 group. EVT5 sits one
                ' below UP; if either constant moved so that EVT5 fell in 13 to 19, this test
                ' could never be true.
                If (SetData(DevNo, 47) = 4) Or (SetData(DevNo, 47) = 6) Or (SetData(DevNo, 47) = EVT5) Then
                    ' A value of 6 shows how the tests combine. It is neither 0 nor in 13 to 19,
                    ' so it skips the first inner branch, and it matches the second term here. All
                    ' three groups then show and EVTOperation(3) stays 0. A value of 4 or EVT5
                    ' gives the same result.
                    Lbl_Set009.Visible = True
                    Lbl_009.Visible = True
                    Lbl_T009.Visible = True
                    Lbl_PSet133.Visible = True
                    Lbl_PSet146.Visible = True
                    Lbl_PSet159.Visible = True
                    Lbl_PSet172.Visible = True
                    Lbl_PSet185.Visible = True
                    Lbl_PSet198.Visible = True
                    Lbl_PSet211.Visible = True
                    Lbl_PSet224.Visible = True
                    Lbl_PSet237.Visible = True
                    Lbl_PSet250.Visible = True
                    Lbl_PSet263.Visible = True
                    Lbl_PSet276.Visible = True
                    Lbl_PSet289.Visible = True
                    Lbl_PSet302.Visible = True
                    Lbl_PSet315.Visible = True

                    ' Switched on together with the PSet row above. Like the 008 group, the 009
                    ' group is never shown in part.
                    Lbl_P133.Visible = True
                    Lbl_P146.Visible = True
                    Lbl_P159.Visible = True
                    Lbl_P172.Visible = True
                    Lbl_P185.Visible = True
                    Lbl_P198.Visible = True
                    Lbl_P211.Visible = True
                    Lbl_P224.Visible = True
                    Lbl_P237.Visible = True
                    Lbl_P250.Visible = True
                    Lbl_P263.Visible = True
                    Lbl_P276.Visible = True
                    Lbl_P289.Visible = True
                    Lbl_P302.Visible = True
                    Lbl_P315.Visible = True

                    ' After this row every label the method controls is visible. This is the only
                    ' path where that happens, and it leaves EVTOperation(3) at 0.
                    Lbl_PT133.Visible = True
                    Lbl_PT146.Visible = True
                    Lbl_PT159.Visible = True
                    Lbl_PT172.Visible = True
                    Lbl_PT185.Visible = True
                    Lbl_PT198.Visible = True
                    Lbl_PT211.Visible = True
                    Lbl_PT224.Visible = True
                    Lbl_PT237.Visible = True
                    Lbl_PT250.Visible = True
                    Lbl_PT263.Visible = True
                    Lbl_PT276.Visible = True
                    Lbl_PT289.Visible = True
                    Lbl_PT302.Visible = True
                    Lbl_PT315.Visible = True
                Else
                    ' Reached for values other than 4, 6 and 12 that still lie outside 0 and 13 to
                    ' 19. Only the 009 group is hidden; the 058 and 008 groups set above remain
                    ' shown.
                    Lbl_Set009.Visible = False
                    ' Take a value of 20: it is above 19, so it fails the outer test, and it
                    ' matches none of 4, 6 and EVT5, so it lands here. The panel then shows the
                    ' 047, 058 and 008 groups, with EVTOperation(3) at 0, the same flag value as
                    ' the fully visible layout.
                    Lbl_009.Visible = False
                    Lbl_T009.Visible = False
                    Lbl_PSet133.Visible = False
                    Lbl_PSet146.Visible = False
                    Lbl_PSet159.Visible = False
                    Lbl_PSet172.Visible = False
                    Lbl_PSet185.Visible = False
                    Lbl_PSet198.Visible = False
                    Lbl_PSet211.Visible = False
                    Lbl_PSet224.Visible = False
                    Lbl_PSet237.Visible = False
                    Lbl_PSet250.Visible = False
                    Lbl_PSet263.Visible = False
                    Lbl_PSet276.Visible = False
                    Lbl_PSet289.Visible = False
                    Lbl_PSet302.Visible = False
                    Lbl_PSet315.Visible = False
                    Lbl_P133.Visible = False
                    Lbl_P146.Visible = False
                    Lbl_P159.Visible = False
                    Lbl_P172.Visible = False
                    Lbl_P185.Visible = False
                    Lbl_P198.Visible = False
                    Lbl_P211.Visible = False
                    Lbl_P224.Visible = False
                    Lbl_P237.Visible = False
                    Lbl_P250.Visible = False
                    Lbl_P263.Visible = False
                    Lbl_P276.Visible = False
                    Lbl_P289.Visible = False
                    Lbl_P302.Visible = False
                    Lbl_P315.Visible = False
                    Lbl_PT133.Visible = False
                    Lbl_PT146.Visible = False
                    Lbl_PT159.Visible = False
                    Lbl_PT172.Visible = False
                    Lbl_PT185.Visible = False
                    Lbl_PT198.Visible = False
                    Lbl_PT211.Visible = False
                    Lbl_PT224.Visible = False
                    Lbl_PT237.Visible = False
                    Lbl_PT250.Visible = False
                    Lbl_PT263.Visible = False
                    Lbl_PT276.Visible = False
                    Lbl_PT289.Visible = False
                    Lbl_PT302.Visible = False
                    Lbl_PT315.Visible = False
                End If

            End If
            '3chﾀｲﾏｰ
        Else
            ' With the mode bit clear, SetData is not read at all. Everything is hidden, including
            ' the 047 labels that the other branch always shows.
            Lbl_Set047.Visible = False
            ' The mode test compares the masked word with the mask itself, so only bit 3 matters.
            ' A word of 9 (binary 1001) gives 9 And 8 = 8 and takes the other branch. A word of 7
            ' (binary 0111) gives 0 and lands here. No other bit of MonOPUSE affects this panel.
            Lbl_047.Visible = False


            ' Hidden whatever setting 47 holds, so even a value such as 4 or 6, which would show
            ' every group with the bit set, shows nothing here.
            Lbl_Set058.Visible = False
            Lbl_Set059.Visible = False
            Lbl_Set060.Visible = False
            Lbl_058.Visible = False
            Lbl_059.Visible = False
            Lbl_060.Visible = False
            Lbl_T058.Visible = False
            Lbl_T059.Visible = False

            Lbl_Set008.Visible = False
            Lbl_008.Visible = False
            Lbl_T008.Visible = False
            Lbl_PSet132.Visible = False
            Lbl_PSet145.Visible = False
            Lbl_PSet158.Visible = False
            Lbl_PSet171.Visible = False
            Lbl_PSet184.Visible = False
            Lbl_PSet197.Visible = False
            Lbl_PSet210.Visible = False
            Lbl_PSet223.Visible = False
            Lbl_PSet236.Visible = False
            Lbl_PSet249.Visible = False
            Lbl_PSet262.Visible = False
            Lbl_PSet275.Visible = False
            Lbl_PSet288.Visible = False
            Lbl_PSet301.Visible = False
            Lbl_PSet314.Visible = False
            Lbl_P132.Visible = False
            Lbl_P145.Visible = False
            Lbl_P158.Visible = False
            Lbl_P171.Visible = False
            Lbl_P184.Visible = False
            Lbl_P197.Visible = False
            Lbl_P210.Visible = False
            Lbl_P223.Visible = False
            Lbl_P236.Visible = False
            Lbl_P249.Visible = False
            Lbl_P262.Visible = False
            Lbl_P275.Visible = False
            Lbl_P288.Visible = False
            Lbl_P301.Visible = False
            Lbl_P314.Visible = False


            Lbl_PT132.Visible = False
            Lbl_PT145.Visible = False
            Lbl_PT158.Visible = False
            Lbl_PT171.Visible = False
            Lbl_PT184.Visible = False
            Lbl_PT197.Visible = False
            Lbl_PT210.Visible = False
            Lbl_PT223.Visible = False
            Lbl_PT236.Visible = False
            Lbl_PT249.Visible = False
            Lbl_PT262.Visible = False
            Lbl_PT275.Visible = False
            Lbl_PT288.Visible = False
            Lbl_PT301.Visible = False
            Lbl_PT314.Visible = False

            Lbl_Set008.Visible = False
            Lbl_008.Visible = False
            Lbl_T008.Visible = False
            Lbl_PSet132.Visible = False
            Lbl_PSet145.Visible = False
            Lbl_PSet158.Visible = False
            Lbl_PSet171.Visible = False
            Lbl_PSet184.Visible = False
            Lbl_PSet197.Visible = False
            Lbl_PSet210.Visible = False
            Lbl_PSet223.Visible = False
            Lbl_PSet236.Visible = False
            Lbl_PSet249.Visible = False
            Lbl_PSet262.Visible = False
            Lbl_PSet275.Visible = False
            Lbl_PSet288.Visible = False
            Lbl_PSet301.Visible = False
            Lbl_PSet314.Visible = False
            Lbl_P132.Visible = False
            Lbl_P145.Visible = False
            Lbl_P158.Visible = False
            Lbl_P171.Visible = False
            Lbl_P184.Visible = False
            Lbl_P197.Visible = False
            Lbl_P210.Visible = False
            Lbl_P223.Visible = False
            Lbl_P236.Visible = False
            Lbl_P249.Visible = False
            Lbl_P262.Visible = False
            Lbl_P275.Visible = False
            Lbl_P288.Visible = False
            Lbl_P301.Visible = False
            Lbl_P314.Visible = False
            Lbl_PT132.Visible = False
            Lbl_PT145.Visible = False
            Lbl_PT158.Visible = False
            Lbl_PT171.Visible = False
            Lbl_PT184.Visible = False
            Lbl_PT197.Visible = False
            Lbl_PT210.Visible = False
            Lbl_PT223.Visible = False
            Lbl_PT236.Visible = False
            Lbl_PT249.Visible = False
            Lbl_PT262.Visible = False
            Lbl_PT275.Visible = False
            Lbl_PT288.Visible = False
            Lbl_PT301.Visible = False
            Lbl_PT314.Visible = False

            ' Hiding the 009 group gives the same all-hidden state as the first inner branch,
            ' except that the 047 pair is off here as well.
            Lbl_Set009.Visible = False
            Lbl_009.Visible = False
            Lbl_T009.Visible = False
            Lbl_PSet133.Visible = False
            Lbl_PSet146.Visible = False
            Lbl_PSet159.Visible = False
            Lbl_PSet172.Visible = False
            Lbl_PSet185.Visible = False
            Lbl_PSet198.Visible = False
            Lbl_PSet211.Visible = False
            Lbl_PSet224.Visible = False
            Lbl_PSet237.Visible = False
            Lbl_PSet250.Visible = False
            Lbl_PSet263.Visible = False
            Lbl_PSet276.Visible = False
            Lbl_PSet289.Visible = False
            Lbl_PSet302.Visible = False
            Lbl_PSet315.Visible = False
            Lbl_P133.Visible = False
            Lbl_P146.Visible = False
            Lbl_P159.Visible = False
            Lbl_P172.Visible = False
            Lbl_P185.Visible = False
            Lbl_P198.Visible = False
            Lbl_P211.Visible = False
            Lbl_P224.Visible = False
            Lbl_P237.Visible = False
            Lbl_P250.Visible = False
            Lbl_P263.Visible = False
            Lbl_P276.Visible = False
            Lbl_P289.Visible = False
            Lbl_P302.Visible = False
            Lbl_P315.Visible = False
            Lbl_PT133.Visible = False
            Lbl_PT146.Visible = False
            Lbl_PT159.Visible = False
            Lbl_PT172.Visible = False
            Lbl_PT185.Visible = False
            Lbl_PT198.Visible = False
            Lbl_PT211.Visible = False
            Lbl_PT224.Visible = False
            Lbl_PT237.Visible = False
            Lbl_PT250.Visible = False
            Lbl_PT263.Visible = False
            Lbl_PT276.Visible = False
            Lbl_PT289.Visible = False
            Lbl_PT302.Visible = False
            Lbl_PT315.Visible = False

            ' Set to 1 as in the hidden range, so a caller cannot tell a clear mode bit from a
            ' value of 0 or 13 to 19 by this flag alone.
            EVTOperation(3) = 1
        End If

    End Sub

#End Region

End Class
