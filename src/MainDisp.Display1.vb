Option Strict Off
Option Explicit On
Partial Public Class MainDisp
    Inherits System.Windows.Forms.Form
#Region "Display Function ----------------------------------------------------------------------"
    '------------------------------'
    '   Edit Dara                  '
    '------------------------------'
    Public Sub Display1()
        ' Fills the parameter labels. The top blocks, the stage choice and index 358 read
        ' ACx_INT.SelCh; the stage labels and the lower block read ACx_INT.SelCh2. Each TmpDateN
        ' holds the index of field N in stages 0 to 4, and stage k occupies indices 318+8k to
        ' 325+8k. So TmpDate1 gives each stage's first value, and TmpDate3(2) is 336. Adding or
        ' moving a stage field means changing all eight arrays together.
        Dim TmpDate1() As Short = {318, 326, 334, 342, 350}
        Dim TmpDate2() As Short = {319, 327, 335, 343, 351}
        Dim TmpDate3() As Short = {320, 328, 336, 344, 352}
        Dim TmpDate4() As Short = {321, 329, 337, 345, 353}
        Dim TmpDate5() As Short = {322, 330, 338, 346, 354}
        Dim TmpDate6() As Short = {323, 331, 339, 347, 355}
        Dim TmpDate7() As Short = {324, 332, 340, 348, 356}
        Dim TmpDate8() As Short = {325, 333, 341, 349, 357}

        ' Parameter 123 shown here is also the value compared against the stage thresholds below.
        Me.Lbl_001.Text = MakeTextdata(ACx_INT.SelCh, 123)
        Me.Lbl_002.Text = MakeTextdata(ACx_INT.SelCh, 126)
        Me.Lbl_003.Text = MakeTextdata(ACx_INT.SelCh, 127)
        Me.Lbl_004.Text = MakeTextdata(ACx_INT.SelCh, 128)
        Me.Lbl_005.Text = MakeTextdata(ACx_INT.SelCh, 129)
        Me.Lbl_006.Text = MakeTextdata(ACx_INT.SelCh, 130)
        Me.Lbl_007.Text = MakeTextdata(ACx_INT.SelCh, 131)
        Me.Lbl_008.Text = MakeTextdata(ACx_INT.SelCh, 132)
        Me.Lbl_009.Text = MakeTextdata(ACx_INT.SelCh, 133)
        Me.Lbl_010.Text = MakeTextdata(ACx_INT.SelCh, 134)
        Me.Lbl_011.Text = MakeTextdata(ACx_INT.SelCh, 135)
        ' These two take their index from the constants EVT5 and UP instead of a literal, so
        ' changing either constant changes what these labels show.
        Me.Lbl_012.Text = MakeTextdata(ACx_INT.SelCh, EVT5)
        Me.Lbl_013.Text = MakeTextdata(ACx_INT.SelCh, UP)

        ' Parameter 88 of the selected channel decides how Lbl_014 to Lbl_020 are filled. At 0
        ' they show stage 0 values 319 to 325 through MakeTextdata. Any other value picks a stage
        ' from parameter 123 and formats the values here instead.
        If (ACx_INT.SetData(ACx_INT.SelCh, 88) = 0) Then
            ' These are the same stage 0 indices shown in Lbl_319 to Lbl_325 below, but here they
            ' are read from SelCh.
            Me.Lbl_014.Text = MakeTextdata(ACx_INT.SelCh, 319)
            Me.Lbl_015.Text = MakeTextdata(ACx_INT.SelCh, 320)
            Me.Lbl_016.Text = MakeTextdata(ACx_INT.SelCh, 321)
            Me.Lbl_017.Text = MakeTextdata(ACx_INT.SelCh, 322)
            Me.Lbl_018.Text = MakeTextdata(ACx_INT.SelCh, 323)
            Me.Lbl_019.Text = MakeTextdata(ACx_INT.SelCh, 324)
            Me.Lbl_020.Text = MakeTextdata(ACx_INT.SelCh, 325)
        Else
            Dim m As Integer
            ' Seeded with stage 0, so stage 0 is the result when no later stage qualifies. cp1 is
            ' only the stage threshold and is used for the choice alone; cp2 to cp8 feed Lbl_014
            ' to Lbl_020. cp3 is always shown in tenths, so 35 becomes "3.5". cp4 to cp8 are shown
            ' as plain numbers, unlike the MakeTextdata path.
            Dim cp1 As Integer = ACx_INT.SetData(ACx_INT.SelCh, TmpDate1(0))
            Dim cp2 As Integer = ACx_INT.SetData(ACx_INT.SelCh, TmpDate2(0))
            Dim cp3 As Integer = ACx_INT.SetData(ACx_INT.SelCh, TmpDate3(0))
            Dim cp4 As Integer = ACx_INT.SetData(ACx_INT.SelCh, TmpDate4(0))
            Dim cp5 As Integer = ACx_INT.SetData(ACx_INT.SelCh, TmpDate5(0))
            Dim cp6 As Integer = ACx_INT.SetData(ACx_INT.SelCh, TmpDate6(0))
            Dim cp7 As Integer = ACx_INT.SetData(ACx_INT.SelCh, TmpDate7(0))
            Dim cp8 As Integer = ACx_INT.SetData(ACx_INT.SelCh, TmpDate8(0))
            m = 1
            ' Picks the stage whose first value is the smallest one at or above parameter 123,
            ' walking stages 1 to 4 in order. The first values must rise from stage to stage, and
            ' a zero ends the list. Example with stage first values 100, 200, 300 and 0: a
            ' parameter 123 of 50 or 100 keeps stage 0, 150 or 200 gives stage 1, and 250 gives
            ' stage 2. A value of 400 also gives stage 2, because stage 3 is zero. When parameter
            ' 123 is above every used threshold, the last used stage wins.
            While (m <= 4)
                ' A zero first value marks an unused stage. The loop stops here, so any later
                ' stage is ignored even if it holds data.
                If (ACx_INT.SetData(ACx_INT.SelCh, TmpDate1(m)) = 0) Then Exit While
                ' Parameter 123 is above this stage's threshold, so this stage is taken for now
                ' and the walk goes on to the next stage.
                If (ACx_INT.SetData(ACx_INT.SelCh, 123) > ACx_INT.SetData(ACx_INT.SelCh, TmpDate1(m))) Then
                    ' A threshold that is not greater than the one already taken breaks the rising
                    ' order. The walk stops and keeps the earlier stage.
                    If (cp1 >= ACx_INT.SetData(ACx_INT.SelCh, TmpDate1(m))) Then Exit While
                    ' All eight values are copied together so the shown fields always come from a
                    ' single stage.
                    cp1 = ACx_INT.SetData(ACx_INT.SelCh, TmpDate1(m))
                    cp2 = ACx_INT.SetData(ACx_INT.SelCh, TmpDate2(m))
                    cp3 = ACx_INT.SetData(ACx_INT.SelCh, TmpDate3(m))
                    cp4 = ACx_INT.SetData(ACx_INT.SelCh, TmpDate4(m))
                    cp5 = ACx_INT.SetData(ACx_INT.SelCh, TmpDate5(m))
                    cp6 = ACx_INT.SetData(ACx_INT.SelCh, TmpDate6(m))
                    cp7 = ACx_INT.SetData(ACx_INT.SelCh, TmpDate7(m))
                    cp8 = ACx_INT.SetData(ACx_INT.SelCh, TmpDate8(m))
                ElseIf (ACx_INT.SetData(ACx_INT.SelCh, 123) > cp1 And cp1 < ACx_INT.SetData(ACx_INT.SelCh, TmpDate1(m))) Then
                    cp1 = ACx_INT.SetData(ACx_INT.SelCh, TmpDate1(m))
                    cp2 = ACx_INT.SetData(ACx_INT.SelCh, TmpDate2(m))
                    cp3 = ACx_INT.SetData(ACx_INT.SelCh, TmpDate3(m))
                    cp4 = ACx_INT.SetData(ACx_INT.SelCh, TmpDate4(m))
                    cp5 = ACx_INT.SetData(ACx_INT.SelCh, TmpDate5(m))
                    cp6 = ACx_INT.SetData(ACx_INT.SelCh, TmpDate6(m))
                    cp7 = ACx_INT.SetData(ACx_INT.SelCh, TmpDate7(m))
                    cp8 = ACx_INT.SetData(ACx_INT.SelCh, TmpDate8(m))
                    Exit While
                Else
                    ' Reached when parameter 123 is at or below the threshold already taken, or
                    ' when the thresholds do not rise. The stage chosen so far is kept.
                    Exit While
                End If
                m = m + 1
            End While
            '--- copy setting data ---
            ' Speed
            Select Case ACx_INT.SetData(ACx_INT.SelCh, 21)
                ' For these values of parameter 21 the speed is stored in tenths, so 125 is shown
                ' as "12.5".
                Case 1, 7, 11, 12, 15, 16, 18, 24, 28, 29, 32, 33
                    Me.Lbl_014.Text = Format(cp2 / 10.0, "0.0")
                ' Values 34 to 43 of parameter 21 use the same tenths format as the list above.
                Case 34 To 43
                    Me.Lbl_014.Text = Format(cp2 / 10.0, "0.0")
                Case Else
                    ' For any other value of parameter 21 the stored number is shown as it is, so
                    ' 125 stays "125".
                    Me.Lbl_014.Text = Format(cp2, "0")
            End Select
            ' Dwell
            Me.Lbl_015.Text = Format(cp3 / 10.0, "0.0")
            ' Pushback(Dissw)
            Me.Lbl_016.Text = cp4
            ' Trigger
            Me.Lbl_017.Text = cp5
            ' Servo Gain
            Me.Lbl_018.Text = cp6
            ' Integral Gain
            Me.Lbl_019.Text = cp7
            ' Pickup Pressure
            Me.Lbl_020.Text = cp8
        End If

        ' Index 21 is also the selector for the speed format above, and index 88 (Lbl_088) is the
        ' switch for the stage display.
        Me.Lbl_021.Text = MakeTextdata(ACx_INT.SelCh, 21)
        Me.Lbl_022.Text = MakeTextdata(ACx_INT.SelCh, 22)
        Me.Lbl_023.Text = MakeTextdata(ACx_INT.SelCh, 23)
        Me.Lbl_024.Text = MakeTextdata(ACx_INT.SelCh, 24)
        Me.Lbl_025.Text = MakeTextdata(ACx_INT.SelCh, 25)
        Me.Lbl_026.Text = MakeTextdata(ACx_INT.SelCh, 26)
        Me.Lbl_027.Text = MakeTextdata(ACx_INT.SelCh, 27)
        Me.Lbl_028.Text = MakeTextdata(ACx_INT.SelCh, 28)
        Me.Lbl_029.Text = MakeTextdata(ACx_INT.SelCh, 29)
        Me.Lbl_030.Text = MakeTextdata(ACx_INT.SelCh, 30)
        Me.Lbl_031.Text = MakeTextdata(ACx_INT.SelCh, 31)
        Me.Lbl_032.Text = MakeTextdata(ACx_INT.SelCh, 32)
        Me.Lbl_033.Text = MakeTextdata(ACx_INT.SelCh, 33)
        Me.Lbl_034.Text = MakeTextdata(ACx_INT.SelCh, 34)
        Me.Lbl_035.Text = MakeTextdata(ACx_INT.SelCh, 35)
        Me.Lbl_036.Text = MakeTextdata(ACx_INT.SelCh, 36)
        Me.Lbl_037.Text = MakeTextdata(ACx_INT.SelCh, 37)
        Me.Lbl_038.Text = MakeTextdata(ACx_INT.SelCh, 38)
        Me.Lbl_039.Text = MakeTextdata(ACx_INT.SelCh, 39)
        Me.Lbl_040.Text = MakeTextdata(ACx_INT.SelCh, 40)
        Me.Lbl_041.Text = MakeTextdata(ACx_INT.SelCh, 41)
        Me.Lbl_042.Text = MakeTextdata(ACx_INT.SelCh, 42)
        Me.Lbl_043.Text = MakeTextdata(ACx_INT.SelCh, 43)
        Me.Lbl_044.Text = MakeTextdata(ACx_INT.SelCh, 44)
        Me.Lbl_045.Text = MakeTextdata(ACx_INT.SelCh, 45)
        Me.Lbl_046.Text = MakeTextdata(ACx_INT.SelCh, 46)
        Me.Lbl_047.Text = MakeTextdata(ACx_INT.SelCh, 47)
        Me.Lbl_048.Text = MakeTextdata(ACx_INT.SelCh, 48)
        Me.Lbl_049.Text = MakeTextdata(ACx_INT.SelCh, 49)
        Me.Lbl_050.Text = MakeTextdata(ACx_INT.SelCh, 50)
        Me.Lbl_051.Text = MakeTextdata(ACx_INT.SelCh, 51)
        Me.Lbl_052.Text = MakeTextdata(ACx_INT.SelCh, 52)
        Me.Lbl_053.Text = MakeTextdata(ACx_INT.SelCh, 53)
        Me.Lbl_054.Text = MakeTextdata(ACx_INT.SelCh, 54)
        Me.Lbl_055.Text = MakeTextdata(ACx_INT.SelCh, 55)
        Me.Lbl_056.Text = MakeTextdata(ACx_INT.SelCh, 56)
        Me.Lbl_057.Text = MakeTextdata(ACx_INT.SelCh, 57)
        Me.Lbl_058.Text = MakeTextdata(ACx_INT.SelCh, 58)
        Me.Lbl_059.Text = MakeTextdata(ACx_INT.SelCh, 59)
        Me.Lbl_060.Text = MakeTextdata(ACx_INT.SelCh, 60)
        Me.Lbl_061.Text = MakeTextdata(ACx_INT.SelCh, 61)
        Me.Lbl_062.Text = MakeTextdata(ACx_INT.SelCh, 62)
        Me.Lbl_063.Text = MakeTextdata(ACx_INT.SelCh, 63)
        Me.Lbl_064.Text = MakeTextdata(ACx_INT.SelCh, 64)
        Me.Lbl_065.Text = MakeTextdata(ACx_INT.SelCh, 65)
        Me.Lbl_066.Text = MakeTextdata(ACx_INT.SelCh, 66)
        Me.Lbl_067.Text = MakeTextdata(ACx_INT.SelCh, 67)
        Me.Lbl_068.Text = MakeTextdata(ACx_INT.SelCh, 68)
        Me.Lbl_069.Text = MakeTextdata(ACx_INT.SelCh, 69)
        Me.Lbl_070.Text = MakeTextdata(ACx_INT.SelCh, 70)
        Me.Lbl_071.Text = MakeTextdata(ACx_INT.SelCh, 71)
        Me.Lbl_072.Text = MakeTextdata(ACx_INT.SelCh, 72)
        Me.Lbl_073.Text = MakeTextdata(ACx_INT.SelCh, 73)
        Me.Lbl_074.Text = MakeTextdata(ACx_INT.SelCh, 74)
        Me.Lbl_075.Text = MakeTextdata(ACx_INT.SelCh, 75)
        Me.Lbl_076.Text = MakeTextdata(ACx_INT.SelCh, 76)
        Me.Lbl_077.Text = MakeTextdata(ACx_INT.SelCh, 77)
        Me.Lbl_078.Text = MakeTextdata(ACx_INT.SelCh, 78)
        Me.Lbl_079.Text = MakeTextdata(ACx_INT.SelCh, 79)
        Me.Lbl_080.Text = MakeTextdata(ACx_INT.SelCh, 80)
        Me.Lbl_081.Text = MakeTextdata(ACx_INT.SelCh, 81)
        Me.Lbl_082.Text = MakeTextdata(ACx_INT.SelCh, 82)
        Me.Lbl_083.Text = MakeTextdata(ACx_INT.SelCh, 83)
        Me.Lbl_084.Text = MakeTextdata(ACx_INT.SelCh, 84)
        Me.Lbl_085.Text = MakeTextdata(ACx_INT.SelCh, 85)
        Me.Lbl_086.Text = MakeTextdata(ACx_INT.SelCh, 86)
        Me.Lbl_087.Text = MakeTextdata(ACx_INT.SelCh, 87)
        Me.Lbl_088.Text = MakeTextdata(ACx_INT.SelCh, 88)
        Me.Lbl_089.Text = MakeTextdata(ACx_INT.SelCh, 89)
        Me.Lbl_090.Text = MakeTextdata(ACx_INT.SelCh, 90)
        Me.Lbl_091.Text = MakeTextdata(ACx_INT.SelCh, 91)
        Me.Lbl_092.Text = MakeTextdata(ACx_INT.SelCh, 92)
        Me.Lbl_093.Text = MakeTextdata(ACx_INT.SelCh, 93)
        Me.Lbl_094.Text = MakeTextdata(ACx_INT.SelCh, 94)
        Me.Lbl_095.Text = MakeTextdata(ACx_INT.SelCh, 95)
        Me.Lbl_096.Text = MakeTextdata(ACx_INT.SelCh, 96)
        Me.Lbl_097.Text = MakeTextdata(ACx_INT.SelCh, 97)
        ' Indices 98 and 100 are skipped, and no label is filled for them.
        Me.Lbl_099.Text = MakeTextdata(ACx_INT.SelCh, 99)
        Me.Lbl_101.Text = MakeTextdata(ACx_INT.SelCh, 101)
        Me.Lbl_102.Text = MakeTextdata(ACx_INT.SelCh, 102)
        Me.Lbl_103.Text = MakeTextdata(ACx_INT.SelCh, 103)
        Me.Lbl_104.Text = MakeTextdata(ACx_INT.SelCh, 104)
        Me.Lbl_105.Text = MakeTextdata(ACx_INT.SelCh, 105)
        Me.Lbl_106.Text = MakeTextdata(ACx_INT.SelCh, 106)
        Me.Lbl_107.Text = MakeTextdata(ACx_INT.SelCh, 107)

        ' Operation Pressure Setting
        Me.Lbl_318.Text = MakeTextdata(ACx_INT.SelCh2, 318)  ' Operation Pressure
        ' Stage 0 fields are always refreshed, whatever parameter 88 holds. They read SelCh2,
        ' while the stage choice above reads SelCh.
        Me.Lbl_319.Text = MakeTextdata(ACx_INT.SelCh2, 319)  ' Dwell1
        Me.Lbl_320.Text = MakeTextdata(ACx_INT.SelCh2, 320)  ' Dwell2
        Me.Lbl_321.Text = MakeTextdata(ACx_INT.SelCh2, 321)  ' Dwell3
        Me.Lbl_322.Text = MakeTextdata(ACx_INT.SelCh2, 322)  ' Dwell4
        Me.Lbl_323.Text = MakeTextdata(ACx_INT.SelCh2, 323)  ' Dwell5
        Me.Lbl_324.Text = MakeTextdata(ACx_INT.SelCh2, 324)  ' Dwell6
        Me.Lbl_325.Text = MakeTextdata(ACx_INT.SelCh2, 325)  ' Dwell7

        ' This one reads SelCh, not SelCh2 like the stage labels around it.
        Me.Lbl_358.Text = MakeTextdata(ACx_INT.SelCh, 358) ' Operation Pressure SV
        ' Stages 1 to 4 are refreshed only when parameter 88 is exactly 1. For any other value,
        ' including other nonzero values that still run the stage choice above, these labels keep
        ' whatever text they already hold. These labels read SelCh2, while the stage choice reads
        ' SelCh.
        If (ACx_INT.SetData(ACx_INT.SelCh, 88) = 1) Then
            Me.Lbl_326.Text = MakeTextdata(ACx_INT.SelCh2, 326)  ' Operation Pressure
            Me.Lbl_327.Text = MakeTextdata(ACx_INT.SelCh2, 327)  ' Dwell1
            Me.Lbl_328.Text = MakeTextdata(ACx_INT.SelCh2, 328)  ' Dwell2
            Me.Lbl_329.Text = MakeTextdata(ACx_INT.SelCh2, 329)  ' Dwell3
            Me.Lbl_330.Text = MakeTextdata(ACx_INT.SelCh2, 330)  ' Dwell4
            Me.Lbl_331.Text = MakeTextdata(ACx_INT.SelCh2, 331)  ' Dwell5
            Me.Lbl_332.Text = MakeTextdata(ACx_INT.SelCh2, 332)  ' Dwell6
            Me.Lbl_333.Text = MakeTextdata(ACx_INT.SelCh2, 333)  ' Dwell7
            Me.Lbl_334.Text = MakeTextdata(ACx_INT.SelCh2, 334)  ' Operation Pressure
            Me.Lbl_335.Text = MakeTextdata(ACx_INT.SelCh2, 335)  ' Dwell1
            Me.Lbl_336.Text = MakeTextdata(ACx_INT.SelCh2, 336)  ' Dwell2
            Me.Lbl_337.Text = MakeTextdata(ACx_INT.SelCh2, 337)  ' Dwell3
            Me.Lbl_338.Text = MakeTextdata(ACx_INT.SelCh2, 338)  ' Dwell4
            Me.Lbl_339.Text = MakeTextdata(ACx_INT.SelCh2, 339)  ' Dwell5
            Me.Lbl_340.Text = MakeTextdata(ACx_INT.SelCh2, 340)  ' Dwell6
            Me.Lbl_341.Text = MakeTextdata(ACx_INT.SelCh2, 341)  ' Dwell7
            Me.Lbl_342.Text = MakeTextdata(ACx_INT.SelCh2, 342)  ' Operation Pressure
            Me.Lbl_343.Text = MakeTextdata(ACx_INT.SelCh2, 343)  ' Dwell1
            Me.Lbl_344.Text = MakeTextdata(ACx_INT.SelCh2, 344)  ' Dwell2
            Me.Lbl_345.Text = MakeTextdata(ACx_INT.SelCh2, 345)  ' Dwell3
            Me.Lbl_346.Text = MakeTextdata(ACx_INT.SelCh2, 346)  ' Dwell4
            Me.Lbl_347.Text = MakeTextdata(ACx_INT.SelCh2, 347)  ' Dwell5
            Me.Lbl_348.Text = MakeTextdata(ACx_INT.SelCh2, 348)  ' Dwell6
            Me.Lbl_349.Text = MakeTextdata(ACx_INT.SelCh2, 349)  ' Dwell7
            Me.Lbl_350.Text = MakeTextdata(ACx_INT.SelCh2, 350)  ' Operation Pressure
            Me.Lbl_351.Text = MakeTextdata(ACx_INT.SelCh2, 351)  ' Dwell1
            Me.Lbl_352.Text = MakeTextdata(ACx_INT.SelCh2, 352)  ' Dwell2
            Me.Lbl_353.Text = MakeTextdata(ACx_INT.SelCh2, 353)  ' Dwell3
            Me.Lbl_354.Text = MakeTextdata(ACx_INT.SelCh2, 354)  ' Dwell4
            Me.Lbl_355.Text = MakeTextdata(ACx_INT.SelCh2, 355)  ' Dwell5
            Me.Lbl_356.Text = MakeTextdata(ACx_INT.SelCh2, 356)  ' Dwell6
            Me.Lbl_357.Text = MakeTextdata(ACx_INT.SelCh2, 357)  ' Dwell7
        End If
        '------------------------------------------------------------
        'Add Prev Pressing display
        '------------------------------------------------------------
        Me.Lbl_P123.Text = MakeTextdata(ACx_INT.SelCh2, 123) 'Assign, Servo TypeL
        ' From here on, indices 124 to 317 come from SelCh2. Indices 126 to 135 also appear in the
        ' top block as Lbl_002 to Lbl_011 read from SelCh, so the same setting can show two
        ' different values when the two channels differ.
        Me.Lbl_P124.Text = MakeTextdata(ACx_INT.SelCh2, 124) 'Assign, Master axis
        Me.Lbl_P125.Text = MakeTextdata(ACx_INT.SelCh2, 125) 'Control System
        Me.Lbl_P126.Text = MakeTextdata(ACx_INT.SelCh2, 126) 'Stroke
        Me.Lbl_P127.Text = MakeTextdata(ACx_INT.SelCh2, 127) 'Position Command Direction
        Me.Lbl_P128.Text = MakeTextdata(ACx_INT.SelCh2, 128) 'Reference Position Setup0
        Me.Lbl_P129.Text = MakeTextdata(ACx_INT.SelCh2, 129) 'Constant Pressure Function
        Me.Lbl_P130.Text = MakeTextdata(ACx_INT.SelCh2, 130) 'Control Gain
        Me.Lbl_P131.Text = MakeTextdata(ACx_INT.SelCh2, 131) 'Control Filter
        Me.Lbl_P132.Text = MakeTextdata(ACx_INT.SelCh2, 132) 'Control Excess
        Me.Lbl_P133.Text = MakeTextdata(ACx_INT.SelCh2, 133) 'Deadband
        Me.Lbl_P134.Text = MakeTextdata(ACx_INT.SelCh2, 134) 'Soft Start
        Me.Lbl_P135.Text = MakeTextdata(ACx_INT.SelCh2, 135) 'Soft End
        Me.Lbl_P136.Text = MakeTextdata(ACx_INT.SelCh2, 136) 'Spring Constant
        Me.Lbl_P137.Text = MakeTextdata(ACx_INT.SelCh2, 137) 'PID Enable
        Me.Lbl_P138.Text = MakeTextdata(ACx_INT.SelCh2, 138) 'Servo Pressure Gain(P)Gain
        Me.Lbl_P139.Text = MakeTextdata(ACx_INT.SelCh2, 139) 'Servo Pressure Gain (I)Gain
        Me.Lbl_P140.Text = MakeTextdata(ACx_INT.SelCh2, 140) 'Servo Pressure Gain (D)Gain
        Me.Lbl_P141.Text = MakeTextdata(ACx_INT.SelCh2, 141) 'Servo Standby Pressure
        Me.Lbl_P142.Text = MakeTextdata(ACx_INT.SelCh2, 142) 'Servo Pressure Setting
        Me.Lbl_P143.Text = MakeTextdata(ACx_INT.SelCh2, 143) 'Safety
        Me.Lbl_P144.Text = MakeTextdata(ACx_INT.SelCh2, 144) 'Stopper Setup
        Me.Lbl_P145.Text = MakeTextdata(ACx_INT.SelCh2, 145) 'Stopper Setup Over
        Me.Lbl_P146.Text = MakeTextdata(ACx_INT.SelCh2, 146) 'Stopper Setup Lower Stoke
        Me.Lbl_P147.Text = MakeTextdata(ACx_INT.SelCh2, 147) 'Stopper Setup Upper Stoke
        Me.Lbl_P148.Text = MakeTextdata(ACx_INT.SelCh2, 148) 'Ready Time
        Me.Lbl_P149.Text = MakeTextdata(ACx_INT.SelCh2, 149) 'Work Time
        Me.Lbl_P150.Text = MakeTextdata(ACx_INT.SelCh2, 150) 'Work Time Upper Limit
        Me.Lbl_P151.Text = MakeTextdata(ACx_INT.SelCh2, 151) 'Work Time Lower Limit
        Me.Lbl_P152.Text = MakeTextdata(ACx_INT.SelCh2, 152) 'Work Pressure (Window)
        Me.Lbl_P153.Text = MakeTextdata(ACx_INT.SelCh2, 153) 'Work Pressure (Window)Upper Limit
        Me.Lbl_P154.Text = MakeTextdata(ACx_INT.SelCh2, 154) 'Work Pressure (Window)Lower Limit
        Me.Lbl_P155.Text = MakeTextdata(ACx_INT.SelCh2, 155) 'Load Weight
        Me.Lbl_P156.Text = MakeTextdata(ACx_INT.SelCh2, 156) 'Load Weight Gain
        Me.Lbl_P157.Text = MakeTextdata(ACx_INT.SelCh2, 157) 'Window Position
        Me.Lbl_P158.Text = MakeTextdata(ACx_INT.SelCh2, 158) 'Foll0ow Error
        Me.Lbl_P159.Text = MakeTextdata(ACx_INT.SelCh2, 159) 'Position Deviation (Position Deviationr)Upper Limit
        Me.Lbl_P160.Text = MakeTextdata(ACx_INT.SelCh2, 160) 'Position Deviation (Position Deviationr)Lower Limit
        Me.Lbl_P161.Text = MakeTextdata(ACx_INT.SelCh2, 161) 'O.P
        Me.Lbl_P162.Text = MakeTextdata(ACx_INT.SelCh2, 162) 'Pressure O.P, Window Set
        Me.Lbl_P163.Text = MakeTextdata(ACx_INT.SelCh2, 163) 'Pressure Position Adjustment
        Me.Lbl_P164.Text = MakeTextdata(ACx_INT.SelCh2, 164) 'Pressure Position Adjustment Upper Limit
        Me.Lbl_P165.Text = MakeTextdata(ACx_INT.SelCh2, 165) 'Pressure Position Lower Limit
        Me.Lbl_P166.Text = MakeTextdata(ACx_INT.SelCh2, 166) 'Middle Press Pressure Adjustment
        Me.Lbl_P167.Text = MakeTextdata(ACx_INT.SelCh2, 167) 'Middle Press Pressure Upper Limit
        Me.Lbl_P168.Text = MakeTextdata(ACx_INT.SelCh2, 168) 'Middle Press Pressure Lower Limit
        Me.Lbl_P169.Text = MakeTextdata(ACx_INT.SelCh2, 169) 'Area Sensor Setting
        Me.Lbl_P170.Text = MakeTextdata(ACx_INT.SelCh2, 170) 'Area Sensor Position
        Me.Lbl_P171.Text = MakeTextdata(ACx_INT.SelCh2, 171) 'Area Sensor Position Upper Limit
        Me.Lbl_P172.Text = MakeTextdata(ACx_INT.SelCh2, 172) 'Area Sensor Position Lower Limit
        Me.Lbl_P173.Text = MakeTextdata(ACx_INT.SelCh2, 173) 'Area Sensor Pressure Upper Limit
        Me.Lbl_P174.Text = MakeTextdata(ACx_INT.SelCh2, 174) 'Area Sensor Pressure Lower Limit
        Me.Lbl_P175.Text = MakeTextdata(ACx_INT.SelCh2, 175) 'Gate Positioning Setup
        Me.Lbl_P176.Text = MakeTextdata(ACx_INT.SelCh2, 176) 'Gate Positioning Pressure
        Me.Lbl_P177.Text = MakeTextdata(ACx_INT.SelCh2, 177) 'Driving Delay Range
        Me.Lbl_P178.Text = MakeTextdata(ACx_INT.SelCh2, 178) 'Work Weight Setup
        Me.Lbl_P179.Text = MakeTextdata(ACx_INT.SelCh2, 179) 'Work Weight Proportional Gain
        Me.Lbl_P180.Text = MakeTextdata(ACx_INT.SelCh2, 180) 'Work Weight Integral Gain
        Me.Lbl_P181.Text = MakeTextdata(ACx_INT.SelCh2, 181) 'Position Encoder Origin Offset
        Me.Lbl_P182.Text = MakeTextdata(ACx_INT.SelCh2, 182) 'Vibration Setup
        Me.Lbl_P183.Text = MakeTextdata(ACx_INT.SelCh2, 183) 'After Vibration Setting
        Me.Lbl_P184.Text = MakeTextdata(ACx_INT.SelCh2, 184) 'Vibration Pressure
        Me.Lbl_P185.Text = MakeTextdata(ACx_INT.SelCh2, 185) 'Vibration Start Position
        Me.Lbl_P186.Text = MakeTextdata(ACx_INT.SelCh2, 186) 'Vibration Slave
        Me.Lbl_P187.Text = MakeTextdata(ACx_INT.SelCh2, 187)
        Me.Lbl_P188.Text = MakeTextdata(ACx_INT.SelCh2, 188) 'Preload Signal
        Me.Lbl_P189.Text = MakeTextdata(ACx_INT.SelCh2, 189) 'Preload Pressure
        Me.Lbl_P190.Text = MakeTextdata(ACx_INT.SelCh2, 190) 'Preload Servo Standby P.
        Me.Lbl_P191.Text = MakeTextdata(ACx_INT.SelCh2, 191) 'Preload Servo Pressure
        Me.Lbl_P192.Text = MakeTextdata(ACx_INT.SelCh2, 192)
        Me.Lbl_P193.Text = MakeTextdata(ACx_INT.SelCh2, 193) 'Control Initial Setup
        Me.Lbl_P194.Text = MakeTextdata(ACx_INT.SelCh2, 194) 'Checkup1 Setup
        Me.Lbl_P195.Text = MakeTextdata(ACx_INT.SelCh2, 195) 'Checkup1 Lower Limit
        Me.Lbl_P196.Text = MakeTextdata(ACx_INT.SelCh2, 196) 'Checkup1 Upper Limit
        Me.Lbl_P197.Text = MakeTextdata(ACx_INT.SelCh2, 197) 'Checkup1 Working Position Range (Working PositionR)
        Me.Lbl_P198.Text = MakeTextdata(ACx_INT.SelCh2, 198) 'Checkup2 Setup
        Me.Lbl_P199.Text = MakeTextdata(ACx_INT.SelCh2, 199) 'Checkup2 Lower Limit
        Me.Lbl_P200.Text = MakeTextdata(ACx_INT.SelCh2, 200) 'Checkup2 Upper Limit
        Me.Lbl_P201.Text = MakeTextdata(ACx_INT.SelCh2, 201) 'Checkup2 Working Position Range (Working PositionR)
        Me.Lbl_P202.Text = MakeTextdata(ACx_INT.SelCh2, 202) 'Checkup3 Setup
        Me.Lbl_P203.Text = MakeTextdata(ACx_INT.SelCh2, 203) 'Checkup3 Lower Limit
        Me.Lbl_P204.Text = MakeTextdata(ACx_INT.SelCh2, 204) 'Checkup3 Upper Limit
        Me.Lbl_P205.Text = MakeTextdata(ACx_INT.SelCh2, 205) 'Checkup3 Working Position REnge (Working PositionR)
        Me.Lbl_P206.Text = MakeTextdata(ACx_INT.SelCh2, 206) 'Checkup4 Setup
        Me.Lbl_P207.Text = MakeTextdata(ACx_INT.SelCh2, 207) 'Checkup4 Lower Limit
        Me.Lbl_P208.Text = MakeTextdata(ACx_INT.SelCh2, 208) 'Checkup4 Upper Limit
        Me.Lbl_P209.Text = MakeTextdata(ACx_INT.SelCh2, 209) 'Checkup4 Working Position Range (Working PositionR)
        Me.Lbl_P210.Text = MakeTextdata(ACx_INT.SelCh2, 210) 'Density Setup
        Me.Lbl_P211.Text = MakeTextdata(ACx_INT.SelCh2, 211)
        Me.Lbl_P212.Text = MakeTextdata(ACx_INT.SelCh2, 212) 'Setup Time Upper Limit
        Me.Lbl_P213.Text = MakeTextdata(ACx_INT.SelCh2, 213) 'Setup Time Lower Limit
        Me.Lbl_P214.Text = MakeTextdata(ACx_INT.SelCh2, 214) 'Vacuum Sampling Time
        Me.Lbl_P215.Text = MakeTextdata(ACx_INT.SelCh2, 215) 'Vacuum Upper Limit
        Me.Lbl_P216.Text = MakeTextdata(ACx_INT.SelCh2, 216) 'Vacuum Lower Limit
        Me.Lbl_P217.Text = MakeTextdata(ACx_INT.SelCh2, 217) 'Vacuum Sampling Pressure
        Me.Lbl_P218.Text = MakeTextdata(ACx_INT.SelCh2, 218) 'Vacuum Upper Limit
        Me.Lbl_P219.Text = MakeTextdata(ACx_INT.SelCh2, 219) 'Vacuum Lower Limit
        Me.Lbl_P220.Text = MakeTextdata(ACx_INT.SelCh2, 220) 'Matching Setup
        Me.Lbl_P221.Text = MakeTextdata(ACx_INT.SelCh2, 221) 'Pressure Matching Setup
        Me.Lbl_P222.Text = MakeTextdata(ACx_INT.SelCh2, 222) 'Pressure Response Matching Setup
        Me.Lbl_P223.Text = MakeTextdata(ACx_INT.SelCh2, 223) 'Work Weight Upper Limit
        Me.Lbl_P224.Text = MakeTextdata(ACx_INT.SelCh2, 224) 'Work Weight Lower Limit
        Me.Lbl_P225.Text = MakeTextdata(ACx_INT.SelCh2, 225) 'Pressure Feedblack Hold Time
        Me.Lbl_P226.Text = MakeTextdata(ACx_INT.SelCh2, 226) 'Pressure Feedblack Hold Pressure
        Me.Lbl_P227.Text = MakeTextdata(ACx_INT.SelCh2, 227) 'Space Z - Sampling Time
        Me.Lbl_P228.Text = MakeTextdata(ACx_INT.SelCh2, 228) 'Space Z - Sampling ppm
        Me.Lbl_P229.Text = MakeTextdata(ACx_INT.SelCh2, 229) 'Room Temp - Sampling Time
        Me.Lbl_P230.Text = MakeTextdata(ACx_INT.SelCh2, 230) 'Room Temp - Sampling Temp
        Me.Lbl_P231.Text = MakeTextdata(ACx_INT.SelCh2, 231) 'Ground Temp - Sampling Time
        Me.Lbl_P232.Text = MakeTextdata(ACx_INT.SelCh2, 232) 'Ground Temp - Sampling temp
        Me.Lbl_P233.Text = MakeTextdata(ACx_INT.SelCh2, 233) 'Countermeasures After Inpression OK
        Me.Lbl_P234.Text = MakeTextdata(ACx_INT.SelCh2, 234) 'Countermeasures After Inpression NG1
        Me.Lbl_P235.Text = MakeTextdata(ACx_INT.SelCh2, 235) 'Countermeasures After Inpression NG2
        Me.Lbl_P236.Text = MakeTextdata(ACx_INT.SelCh2, 236) 'Countermeasures After Inpression NG3
        Me.Lbl_P237.Text = MakeTextdata(ACx_INT.SelCh2, 237) 'Countermeasures After Inpression NG4
        Me.Lbl_P238.Text = MakeTextdata(ACx_INT.SelCh2, 238) 'Ro Usage Time
        Me.Lbl_P239.Text = MakeTextdata(ACx_INT.SelCh2, 239) 'R0 Usage Time Unit
        Me.Lbl_P240.Text = MakeTextdata(ACx_INT.SelCh2, 240) 'Piece Carry Case
        Me.Lbl_P241.Text = MakeTextdata(ACx_INT.SelCh2, 241) 'Piece Carry Case (1~)
        Me.Lbl_P242.Text = MakeTextdata(ACx_INT.SelCh2, 242) 'Piece Carry Case (2~)
        Me.Lbl_P243.Text = MakeTextdata(ACx_INT.SelCh2, 243) 'Piece Carry Case (3~)
        Me.Lbl_P244.Text = MakeTextdata(ACx_INT.SelCh2, 244) 'Piece Carry Case (4~)
        Me.Lbl_P245.Text = MakeTextdata(ACx_INT.SelCh2, 245) 'Piece Carry Case (5~)
        Me.Lbl_P246.Text = MakeTextdata(ACx_INT.SelCh2, 246) 'Operation Requirement Pressure
        Me.Lbl_P247.Text = MakeTextdata(ACx_INT.SelCh2, 247) 'Valve Driving Time
        Me.Lbl_P248.Text = MakeTextdata(ACx_INT.SelCh2, 248) 'Component 1 Operation Check
        Me.Lbl_P249.Text = MakeTextdata(ACx_INT.SelCh2, 249) 'Component 2 Operation Check
        Me.Lbl_P250.Text = MakeTextdata(ACx_INT.SelCh2, 250) 'Component 3 Operation Check
        Me.Lbl_P251.Text = MakeTextdata(ACx_INT.SelCh2, 251) 'Component 4 Operation Check
        Me.Lbl_P252.Text = MakeTextdata(ACx_INT.SelCh2, 252) 'Component 5 Operation Check
        Me.Lbl_P253.Text = MakeTextdata(ACx_INT.SelCh2, 253) 'Component 6 Operation Check
        Me.Lbl_P254.Text = MakeTextdata(ACx_INT.SelCh2, 254) 'Component 7 Operation Check
        Me.Lbl_P255.Text = MakeTextdata(ACx_INT.SelCh2, 255) 'Component 8 Operation Check
        Me.Lbl_P256.Text = MakeTextdata(ACx_INT.SelCh2, 256) 'Component 9 Operation Check
        Me.Lbl_P257.Text = MakeTextdata(ACx_INT.SelCh2, 257) 'Component 10 Operation Check
        Me.Lbl_P258.Text = MakeTextdata(ACx_INT.SelCh2, 258) 'Component 11 Operation Check
        Me.Lbl_P259.Text = MakeTextdata(ACx_INT.SelCh2, 259) 'Component 12 Operation Check
        Me.Lbl_P260.Text = MakeTextdata(ACx_INT.SelCh2, 260) 'Component 13 Operation Check
        Me.Lbl_P261.Text = MakeTextdata(ACx_INT.SelCh2, 261) 'Component 14 Operation Check
        Me.Lbl_P262.Text = MakeTextdata(ACx_INT.SelCh2, 262) 'Component 15 Operation Check
        Me.Lbl_P263.Text = MakeTextdata(ACx_INT.SelCh2, 263) 'Component 16 Operation Check
        Me.Lbl_P264.Text = MakeTextdata(ACx_INT.SelCh2, 264) 'Component 17 Operation Check
        Me.Lbl_P265.Text = MakeTextdata(ACx_INT.SelCh2, 265) 'Component 18 Operation Check
        Me.Lbl_P266.Text = MakeTextdata(ACx_INT.SelCh2, 266) 'Component 19 Operation Check
        Me.Lbl_P267.Text = MakeTextdata(ACx_INT.SelCh2, 267) 'Component 20 Operation Check
        Me.Lbl_P268.Text = MakeTextdata(ACx_INT.SelCh2, 268) 'Component 21 Operation Check
        Me.Lbl_P269.Text = MakeTextdata(ACx_INT.SelCh2, 269) 'Component 22 Operation Check
        Me.Lbl_P270.Text = MakeTextdata(ACx_INT.SelCh2, 270) 'Component 23 Operation Check
        Me.Lbl_P271.Text = MakeTextdata(ACx_INT.SelCh2, 271) 'Component 24 Operation Check
        Me.Lbl_P272.Text = MakeTextdata(ACx_INT.SelCh2, 272) 'Component 25 Operation Check
        Me.Lbl_P273.Text = MakeTextdata(ACx_INT.SelCh2, 273) 'Component 26 Operation Check
        Me.Lbl_P274.Text = MakeTextdata(ACx_INT.SelCh2, 274) 'Component 27 Operation Check
        Me.Lbl_P275.Text = MakeTextdata(ACx_INT.SelCh2, 275) 'Component 28 Operation Check
        Me.Lbl_P276.Text = MakeTextdata(ACx_INT.SelCh2, 276) 'VOM 1 Offset
        Me.Lbl_P277.Text = MakeTextdata(ACx_INT.SelCh2, 277) 'VOM 2 Offset
        Me.Lbl_P278.Text = MakeTextdata(ACx_INT.SelCh2, 278) 'VOM 3 Offset
        Me.Lbl_P279.Text = MakeTextdata(ACx_INT.SelCh2, 279) 'VOM 4 Offset
        Me.Lbl_P280.Text = MakeTextdata(ACx_INT.SelCh2, 280) 'VOM 5 Offset
        Me.Lbl_P281.Text = MakeTextdata(ACx_INT.SelCh2, 281) 'VOM 6 Offset
        Me.Lbl_P282.Text = MakeTextdata(ACx_INT.SelCh2, 282) 'Linear Scale Unit
        Me.Lbl_P283.Text = MakeTextdata(ACx_INT.SelCh2, 283) 'Measuring Range
        Me.Lbl_P284.Text = MakeTextdata(ACx_INT.SelCh2, 284) 'Over Setup
        Me.Lbl_P285.Text = MakeTextdata(ACx_INT.SelCh2, 285) 'Under Setup
        Me.Lbl_P286.Text = MakeTextdata(ACx_INT.SelCh2, 286) 'Slave Analog
        Me.Lbl_P287.Text = MakeTextdata(ACx_INT.SelCh2, 287) 'Slave Analog Setup
        Me.Lbl_P288.Text = MakeTextdata(ACx_INT.SelCh2, 288) 'Load TQ Sensor
        Me.Lbl_P289.Text = MakeTextdata(ACx_INT.SelCh2, 289) 'Load TQ Sensor Signal 1 Setup
        Me.Lbl_P290.Text = MakeTextdata(ACx_INT.SelCh2, 290) 'Load TQ Sensor Shift Computing
        Me.Lbl_P291.Text = MakeTextdata(ACx_INT.SelCh2, 291) 'Param Change Steam
        Me.Lbl_P292.Text = MakeTextdata(ACx_INT.SelCh2, 292) 'Initial Pick Up Position
        Me.Lbl_P293.Text = MakeTextdata(ACx_INT.SelCh2, 293) 'Incorrect Pick Up Position
        Me.Lbl_P294.Text = MakeTextdata(ACx_INT.SelCh2, 294) 'Incorrect Press Position
        Me.Lbl_P295.Text = MakeTextdata(ACx_INT.SelCh2, 295) 'Incorrect Press Space Z
        Me.Lbl_P296.Text = MakeTextdata(ACx_INT.SelCh2, 296) 'Incorrect Moisutre Set
        Me.Lbl_P297.Text = MakeTextdata(ACx_INT.SelCh2, 297) 'Inrect Return Position

        Me.Lbl_P298.Text = MakeTextdata(ACx_INT.SelCh2, 298) 'Liner Scale Incorrect Tolerance
        Me.Lbl_P299.Text = MakeTextdata(ACx_INT.SelCh2, 299)
        Me.Lbl_P300.Text = MakeTextdata(ACx_INT.SelCh2, 300) 'Speed Light Amp Setup
        Me.Lbl_P301.Text = MakeTextdata(ACx_INT.SelCh2, 301) 'Servo Signature System
        Me.Lbl_P302.Text = MakeTextdata(ACx_INT.SelCh2, 302) 'Pick Up Sequence
        Me.Lbl_P303.Text = MakeTextdata(ACx_INT.SelCh2, 303) 'Press Sequence
        Me.Lbl_P304.Text = MakeTextdata(ACx_INT.SelCh2, 304) 'Position PID Control
        Me.Lbl_P305.Text = MakeTextdata(ACx_INT.SelCh2, 305) 'Position Proportional Gain
        Me.Lbl_P306.Text = MakeTextdata(ACx_INT.SelCh2, 306) 'Position Integral Gain
        Me.Lbl_P307.Text = MakeTextdata(ACx_INT.SelCh2, 307) 'Position Differential Gain
        Me.Lbl_P308.Text = MakeTextdata(ACx_INT.SelCh2, 308) 'Gap Push
        Me.Lbl_P309.Text = MakeTextdata(ACx_INT.SelCh2, 309) 'Counter Pulse P Setup
        Me.Lbl_P310.Text = MakeTextdata(ACx_INT.SelCh2, 310) 'Pulse Time
        Me.Lbl_P311.Text = MakeTextdata(ACx_INT.SelCh2, 311) 'Lower Pulse Time
        Me.Lbl_P312.Text = MakeTextdata(ACx_INT.SelCh2, 312) 'After Press Moisture
        Me.Lbl_P313.Text = MakeTextdata(ACx_INT.SelCh2, 313)
        Me.Lbl_P314.Text = MakeTextdata(ACx_INT.SelCh2, 314)
        Me.Lbl_P315.Text = MakeTextdata(ACx_INT.SelCh2, 315)
        Me.Lbl_P316.Text = MakeTextdata(ACx_INT.SelCh2, 316)
        Me.Lbl_P317.Text = MakeTextdata(ACx_INT.SelCh2, 317)
    End Sub
#End Region

    ''' <summary>The layout whose captions the program tab shows: 0 none yet, 1 memory, 2 program.</summary>
    Dim LabelMode As Integer

    ''' <summary>Captions the program tab for memory mode (row 76 of SelCh2 not 1).</summary>
    Public Sub Display1LabelSet()
        If LabelMode <> 1 Then
            LabelSet("Memory", My.Resources.GrbStepmsg001)
            LabelMode = 1
        End If
    End Sub

    ''' <summary>Captions the program tab for program mode (row 76 of SelCh2 is 1).</summary>
    Public Sub Display2LabelSet()
        If LabelMode <> 2 Then
            LabelSet("Step", My.Resources.GrbStepmsg002)
            LabelMode = 2
        End If
    End Sub

    ''' <summary>
    ''' The eight step pages get Kind & "Tabmsg001" to "008"; step n (1 to 15) captions its first
    ''' eleven rows 123 + 13 × (n - 1) + k with Kind & n & "msg" & k + 1.
    ''' </summary>
    Private Sub LabelSet(ByVal Kind As String, ByVal Title As String)
        Dim Pages() As TabPage = {StepTabPage1, StepTabPage2, StepTabPage3, StepTabPage4, StepTabPage5, StepTabPage6, StepTabPage7, StepTabPage8}
        For p As Integer = 0 To 7
            Pages(p).Text = My.Resources.ResourceManager.GetString(Kind & "Tabmsg" & Format(p + 1, "000"))
        Next
        For n As Integer = 0 To 14
            For k As Integer = 0 To 10
                FindControlByFieldName(Me, "Lbl_PSet" & (123 + 13 * n + k)).Text = My.Resources.ResourceManager.GetString(Kind & Format(n + 1, "00") & "msg" & Format(k + 1, "000"))
            Next
        Next
        TabPage28.Text = Title
    End Sub

End Class
