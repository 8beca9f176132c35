' Display2 refreshes the form's detail view by writing one formatted reading into each of a fixed
' run of labels. It takes no arguments. For every label it calls ACx_INT.MakeTextdata with the
' channel in ACx_INT.SelCh2 and that label's parameter number, then assigns the returned text to
' the label's Text. The method declares no fields or locals and writes nothing but label texts.
' The code that decides when the view refreshes has to call Display2 again whenever the readings
' or the selected channel change.
Partial Public Class MainDisp
    Inherits System.Windows.Forms.Form

#Region "表示処理"

    ''' <summary>
    ''' 表示処理(詳細表示)
    ''' </summary>
    Public Sub Display2()

        '温調詳細データ(ACx)

        Lbl_P123.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 123)
        ' Each label's number matches the parameter number passed beside it, from 123 through 317,
        ' which gives 317 - 123 + 1 = 195 readings. A copied line whose two numbers disagree still
        ' compiles and quietly shows the wrong parameter in that label.
        Lbl_P124.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 124)
        ' The first group runs from 123 to 129, seven labels, because the blank-line groups break
        ' at multiples of ten rather than counting ten from the first parameter.
        Lbl_P125.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 125)
        Lbl_P126.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 126)
        ' Display2 has no channel parameter, so the only way to show another channel is to change
        ' ACx_INT.SelCh2 and then call Display2 again. No call can display a channel other than
        ' the one SelCh2 holds.
        Lbl_P127.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 127)
        Lbl_P128.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 128)
        Lbl_P129.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 129)

        ' ACx_INT.SelCh2 is read again on every call rather than once at the top. The labels
        ' therefore show a single channel only if the selection stays unchanged until the last
        ' label is set.
        Lbl_P130.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 130)
        Lbl_P131.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 131)
        Lbl_P132.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 132)
        Lbl_P133.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 133)
        Lbl_P134.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 134)
        Lbl_P135.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 135)
        Lbl_P136.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 136)
        Lbl_P137.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 137)
        Lbl_P138.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 138)
        Lbl_P139.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 139)

        ' These are Windows Forms label controls, so this method has to run on the thread that
        ' created the form. A caller on a worker thread must marshal onto the form's thread, for
        ' example with Invoke, before calling it.
        Lbl_P140.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 140)
        Lbl_P141.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 141)
        Lbl_P142.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 142)
        ' Each assignment simply overwrites the label's previous text, and nothing clears the
        ' labels beforehand. Only a run that reaches the end replaces all 195 values.
        Lbl_P143.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 143)
        Lbl_P144.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 144)
        Lbl_P145.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 145)
        Lbl_P146.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 146)
        Lbl_P147.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 147)
        Lbl_P148.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 148)
        Lbl_P149.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 149)

        ' Every reading has its own named label rather than an entry in an array. Adding or
        ' removing a parameter means changing both the form's labels and this list, and a label
        ' name that does not exist on the form stops the build.
        Lbl_P150.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 150)
        Lbl_P151.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 151)
        Lbl_P152.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 152)
        Lbl_P153.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 153)
        Lbl_P154.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 154)
        Lbl_P155.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 155)
        Lbl_P156.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 156)
        Lbl_P157.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 157)
        Lbl_P158.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 158)
        Lbl_P159.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 159)

        ' The blank lines split the calls into groups of ten by parameter number, 160 to 169 here.
        ' The first group starts at 123 and the last ends at 317, so both are shorter than ten.
        Lbl_P160.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 160)
        Lbl_P161.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 161)
        Lbl_P162.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 162)
        Lbl_P163.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 163)
        Lbl_P164.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 164)
        Lbl_P165.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 165)
        Lbl_P166.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 166)
        Lbl_P167.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 167)
        Lbl_P168.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 168)
        Lbl_P169.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 169)

        ' Nothing here catches an exception. If MakeTextdata throws for one parameter, every label
        ' after it keeps the text from the previous refresh, so the view can mix new and old
        ' readings.
        Lbl_P170.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 170)
        ' Display2 returns nothing and sets no flag to say how far it got. A refresh that stopped
        ' partway can be told apart from a complete one only by comparing the values shown.
        Lbl_P171.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 171)
        Lbl_P172.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 172)
        Lbl_P173.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 173)
        Lbl_P174.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 174)
        Lbl_P175.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 175)
        Lbl_P176.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 176)
        Lbl_P177.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 177)
        Lbl_P178.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 178)
        Lbl_P179.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 179)

        ' All the calls run back to back inside one method on the form's thread. The time one
        ' MakeTextdata call takes is therefore multiplied by 195, and the form cannot take input
        ' until the last label is set.
        Lbl_P180.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 180)
        Lbl_P181.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 181)
        Lbl_P182.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 182)
        Lbl_P183.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 183)
        Lbl_P184.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 184)
        Lbl_P185.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 185)
        Lbl_P186.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 186)
        Lbl_P187.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 187)
        Lbl_P188.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 188)
        Lbl_P189.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 189)

        ' The message loop is blocked until Display2 returns, so changed labels are normally
        ' repainted together afterwards. The user does not watch them fill in one by one unless
        ' something in the call forces a repaint.
        Lbl_P190.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 190)
        Lbl_P191.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 191)
        Lbl_P192.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 192)
        Lbl_P193.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 193)
        Lbl_P194.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 194)
        Lbl_P195.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 195)
        Lbl_P196.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 196)
        Lbl_P197.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 197)
        Lbl_P198.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 198)
        Lbl_P199.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 199)

        ' If MakeTextdata returns Nothing, the label shows an empty string, because a Windows
        ' Forms control treats a null Text as empty.
        Lbl_P200.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 200)
        Lbl_P201.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 201)
        Lbl_P202.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 202)
        Lbl_P203.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 203)
        Lbl_P204.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 204)
        Lbl_P205.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 205)
        Lbl_P206.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 206)
        Lbl_P207.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 207)
        Lbl_P208.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 208)
        Lbl_P209.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 209)

        Lbl_P210.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 210)
        Lbl_P211.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 211)
        Lbl_P212.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 212)
        Lbl_P213.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 213)
        Lbl_P214.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 214)
        Lbl_P215.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 215)
        Lbl_P216.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 216)
        Lbl_P217.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 217)
        Lbl_P218.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 218)
        Lbl_P219.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 219)

        ' The parameter numbers are constants written into each line, so which parameters this
        ' view covers cannot change at run time. Only the channel varies, through SelCh2.
        Lbl_P220.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 220)
        Lbl_P221.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 221)
        Lbl_P222.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 222)
        Lbl_P223.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 223)
        Lbl_P224.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 224)
        Lbl_P225.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 225)
        Lbl_P226.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 226)
        Lbl_P227.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 227)
        Lbl_P228.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 228)
        Lbl_P229.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 229)

        ' If a label on the form has AutoSize set, a text longer than the previous one resizes the
        ' label as soon as it is assigned. That can make it overlap the controls beside it.
        Lbl_P230.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 230)
        Lbl_P231.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 231)
        Lbl_P232.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 232)
        Lbl_P233.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 233)
        Lbl_P234.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 234)
        Lbl_P235.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 235)
        Lbl_P236.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 236)
        Lbl_P237.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 237)
        Lbl_P238.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 238)
        Lbl_P239.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 239)

        Lbl_P240.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 240)
        Lbl_P241.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 241)
        Lbl_P242.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 242)
        Lbl_P243.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 243)
        Lbl_P244.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 244)
        Lbl_P245.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 245)
        Lbl_P246.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 246)
        Lbl_P247.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 247)
        Lbl_P248.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 248)
        Lbl_P249.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 249)

        ' A label's place in the call order follows from its number. Lbl_P250 is set by call 250 -
        ' 123 + 1 = 128, so the first label still showing old text tells how many calls finished
        ' before a failure.
        Lbl_P250.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 250)
        Lbl_P251.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 251)
        Lbl_P252.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 252)
        Lbl_P253.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 253)
        Lbl_P254.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 254)
        Lbl_P255.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 255)
        Lbl_P256.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 256)
        Lbl_P257.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 257)
        Lbl_P258.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 258)
        Lbl_P259.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 259)

        Lbl_P260.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 260)
        Lbl_P261.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 261)
        Lbl_P262.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 262)
        Lbl_P263.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 263)
        Lbl_P264.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 264)
        Lbl_P265.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 265)
        Lbl_P266.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 266)
        Lbl_P267.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 267)
        Lbl_P268.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 268)
        Lbl_P269.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 269)

        ' The value from MakeTextdata goes straight into Text with no formatting, trimming or unit
        ' added here. A change in how every reading looks belongs inside MakeTextdata; making it
        ' here would mean editing all 195 lines alike.
        Lbl_P270.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 270)
        Lbl_P271.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 271)
        Lbl_P272.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 272)
        Lbl_P273.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 273)
        Lbl_P274.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 274)
        Lbl_P275.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 275)
        Lbl_P276.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 276)
        Lbl_P277.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 277)
        Lbl_P278.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 278)
        Lbl_P279.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 279)

        Lbl_P280.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 280)
        Lbl_P281.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 281)
        Lbl_P282.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 282)
        Lbl_P283.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 283)
        Lbl_P284.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 284)
        Lbl_P285.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 285)
        Lbl_P286.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 286)
        Lbl_P287.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 287)
        Lbl_P288.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 288)
        Lbl_P289.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 289)

        ' Nothing here sets position, visibility or colour, so where a reading appears and whether
        ' it is shown come from the form's layout. A label hidden in the layout still has its
        ' reading fetched and formatted on every call.
        Lbl_P290.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 290)
        Lbl_P291.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 291)
        Lbl_P292.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 292)
        Lbl_P293.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 293)
        Lbl_P294.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 294)
        Lbl_P295.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 295)
        Lbl_P296.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 296)
        Lbl_P297.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 297)
        Lbl_P298.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 298)
        Lbl_P299.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 299)

        ' The label name and the parameter number sit on the same line, so searching for Lbl_P
        ' followed by a number finds both the control and the value it is given.
        Lbl_P300.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 300)
        Lbl_P301.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 301)
        Lbl_P302.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 302)
        Lbl_P303.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 303)
        Lbl_P304.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 304)
        Lbl_P305.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 305)
        Lbl_P306.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 306)
        Lbl_P307.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 307)
        Lbl_P308.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 308)
        Lbl_P309.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 309)

        ' The last group holds eight labels, 310 to 317. With seven in the first group and
        ' eighteen full groups from 130 to 309, the count is 7 + 180 + 8 = 195, matching the
        ' range.
        Lbl_P310.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 310)
        Lbl_P311.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 311)
        Lbl_P312.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 312)
        Lbl_P313.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 313)
        Lbl_P314.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 314)
        Lbl_P315.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 315)
        Lbl_P316.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 316)
        ' Parameter 317 is the last one shown. Any reading above it, or below 123, does not appear
        ' in this detail view.
        Lbl_P317.Text = ACx_INT.MakeTextdata(ACx_INT.SelCh2, 317)

    End Sub

#End Region

End Class
